<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucWorkOrderInfo
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        grcWorkOrders = New DevExpress.XtraGrid.GridControl()
        dgvWorkOrders = New DevExpress.XtraGrid.Views.Grid.GridView()
        colCorMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        colCorMaStId = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaTyId = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaDaIni = New DevExpress.XtraGrid.Columns.GridColumn()
        RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        colCorMaOwnNu = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCost = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaActEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaActMargin = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaActStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaContBilled = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaContPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaContRem = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCost = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDirCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaDur = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaDurTy = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaBy = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstFee = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaReqBy = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstMargin = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaEstVal = New DevExpress.XtraGrid.Columns.GridColumn()
        colasset_ma_Id = New DevExpress.XtraGrid.Columns.GridColumn()
        colasset_ma_Desc = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaTo = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaWorkPerfSummary = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaLoc = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaLocCity = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaLocGoogle = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaLocParcel = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaLocState = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaLocZip = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaOhCost = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaOwn = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaNu = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaSchStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaSchEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaPrjManId = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaReqStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaReqCompDate = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaSco = New DevExpress.XtraGrid.Columns.GridColumn()
        RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        colPrjMaTarget = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaTargetFee = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaTargetPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaTotCost = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaDaRev = New DevExpress.XtraGrid.Columns.GridColumn()
        colCorMaDaApp = New DevExpress.XtraGrid.Columns.GridColumn()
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
        CType(grcWorkOrders, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvWorkOrders, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemMemoEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemDateEdit1.CalendarTimeProperties, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemDateEdit1, ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemMemoExEdit1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' grcWorkOrders
        ' 
        grcWorkOrders.DataMember = "prjma"
        grcWorkOrders.Dock = DockStyle.Fill
        grcWorkOrders.EmbeddedNavigator.Margin = New Padding(3, 4, 3, 4)
        grcWorkOrders.Location = New Point(0, 0)
        grcWorkOrders.MainView = dgvWorkOrders
        grcWorkOrders.Margin = New Padding(3, 4, 3, 4)
        grcWorkOrders.Name = "grcWorkOrders"
        grcWorkOrders.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemDateEdit1, RepositoryItemMemoEdit1, RepositoryItemMemoExEdit1})
        grcWorkOrders.Size = New Size(1103, 332)
        grcWorkOrders.TabIndex = 13
        grcWorkOrders.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvWorkOrders})
        ' 
        ' dgvWorkOrders
        ' 
        dgvWorkOrders.Appearance.HeaderPanel.Font = New Font("Tahoma", 10F, FontStyle.Bold)
        dgvWorkOrders.Appearance.HeaderPanel.Options.UseFont = True
        dgvWorkOrders.Appearance.Row.Font = New Font("Tahoma", 10F)
        dgvWorkOrders.Appearance.Row.Options.UseFont = True
        dgvWorkOrders.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colCorMaId, colCorMaDe, colCorMaStId, colCorMaTyId, colCorMaDaIni, colCorMaOwnNu, colPrjMaActCost, colPrjMaActCostEqp, colPrjMaActCostLab, colPrjMaActCostLabHr, colPrjMaActCostMat, colPrjMaActCostOth, colPrjMaActCostSub, colCorMaActEndDate, colPrjMaActMargin, colCorMaActStartDate, colPrjMaContBilled, colPrjMaContPrice, colPrjMaContRem, colPrjMaDirCost, colPrjMaDirCostEqp, colPrjMaDirCostLab, colPrjMaDirCostLabHr, colPrjMaDirCostMat, colPrjMaDirCostOth, colPrjMaDirCostSub, colCorMaDur, colPrjMaDurTy, colCorMaBy, colPrjMaEstFee, colCorMaReqBy, colPrjMaEstMargin, colPrjMaEstVal, colasset_ma_Id, colasset_ma_Desc, colCorMaTo, colCorMaWorkPerfSummary, colCorMaLoc, colCorMaLocCity, colCorMaLocGoogle, colCorMaLocParcel, colCorMaLocState, colCorMaLocZip, colCorMaNo, colPrjMaOhCost, colCorMaOwn, colCorMaNu, colCorMaSchStartDate, colCorMaSchEndDate, colPrjMaPrjManId, colCorMaReqStartDate, colCorMaReqCompDate, colCorMaSco, colPrjMaTarget, colPrjMaTargetFee, colPrjMaTargetPrice, colPrjMaTotCost, colPrjMaId, colCorMaDaRev, colCorMaDaApp, colAlvariaCrBy, colAlvariaCrByDa, colAlvariaMoBy, colAlvariaMoByDa, colPrjMaOhCostLab, colPrjMaOhCostLabHr, colPrjMaOhCostMat, colPrjMaOhCostEqp, colPrjMaOhCostSub, colPrjMaOhCostOth, colPrjMaEstCostLab, colPrjMaEstCostLabHr, colPrjMaEstCostMat, colPrjMaEstCostEqp, colPrjMaEstCostSub, colPrjMaEstCostOth})
        dgvWorkOrders.DetailHeight = 431
        dgvWorkOrders.GridControl = grcWorkOrders
        dgvWorkOrders.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPrice", Nothing, "(Contract Price: SUM={0:c2})")})
        dgvWorkOrders.Name = "dgvWorkOrders"
        dgvWorkOrders.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.True
        dgvWorkOrders.OptionsBehavior.KeepFocusedRowOnUpdate = False
        dgvWorkOrders.OptionsBehavior.SummariesIgnoreNullValues = True
        dgvWorkOrders.OptionsMenu.ShowConditionalFormattingItem = True
        dgvWorkOrders.OptionsMenu.ShowGroupSummaryEditorItem = True
        dgvWorkOrders.OptionsSelection.MultiSelect = True
        dgvWorkOrders.OptionsView.ColumnAutoWidth = False
        dgvWorkOrders.OptionsView.RowAutoHeight = True
        dgvWorkOrders.OptionsView.ShowGroupPanel = False
        dgvWorkOrders.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colCorMaDaIni, DevExpress.Data.ColumnSortOrder.Descending)})
        ' 
        ' colCorMaId
        ' 
        colCorMaId.AppearanceCell.Options.UseTextOptions = True
        colCorMaId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colCorMaId.Caption = "Change Order Id"
        colCorMaId.FieldName = "CorMaId"
        colCorMaId.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        colCorMaId.MinWidth = 23
        colCorMaId.Name = "colCorMaId"
        colCorMaId.OptionsColumn.AllowEdit = False
        colCorMaId.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.False
        colCorMaId.Visible = True
        colCorMaId.VisibleIndex = 0
        colCorMaId.Width = 147
        ' 
        ' colCorMaDe
        ' 
        colCorMaDe.Caption = "Change Order Description"
        colCorMaDe.ColumnEdit = RepositoryItemMemoEdit1
        colCorMaDe.FieldName = "CorMaDe"
        colCorMaDe.MinWidth = 23
        colCorMaDe.Name = "colCorMaDe"
        colCorMaDe.Visible = True
        colCorMaDe.VisibleIndex = 1
        colCorMaDe.Width = 227
        ' 
        ' RepositoryItemMemoEdit1
        ' 
        RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        ' 
        ' colCorMaStId
        ' 
        colCorMaStId.Caption = "Status"
        colCorMaStId.FieldName = "CorMaStId"
        colCorMaStId.MinWidth = 23
        colCorMaStId.Name = "colCorMaStId"
        colCorMaStId.Visible = True
        colCorMaStId.VisibleIndex = 2
        colCorMaStId.Width = 169
        ' 
        ' colCorMaTyId
        ' 
        colCorMaTyId.Caption = "Type"
        colCorMaTyId.FieldName = "CorMaTyId"
        colCorMaTyId.MinWidth = 23
        colCorMaTyId.Name = "colCorMaTyId"
        colCorMaTyId.Width = 91
        ' 
        ' colCorMaDaIni
        ' 
        colCorMaDaIni.AppearanceCell.Options.UseTextOptions = True
        colCorMaDaIni.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colCorMaDaIni.Caption = "Bid Date - Time"
        colCorMaDaIni.ColumnEdit = RepositoryItemDateEdit1
        colCorMaDaIni.DisplayFormat.FormatString = "d"
        colCorMaDaIni.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colCorMaDaIni.FieldName = "CorMaDaIni"
        colCorMaDaIni.MinWidth = 23
        colCorMaDaIni.Name = "colCorMaDaIni"
        colCorMaDaIni.Width = 213
        ' 
        ' RepositoryItemDateEdit1
        ' 
        RepositoryItemDateEdit1.AutoHeight = False
        RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        ' 
        ' colCorMaOwnNu
        ' 
        colCorMaOwnNu.Caption = "Owner Number"
        colCorMaOwnNu.FieldName = "CorMaOwnNu"
        colCorMaOwnNu.MinWidth = 23
        colCorMaOwnNu.Name = "colCorMaOwnNu"
        colCorMaOwnNu.Width = 87
        ' 
        ' colPrjMaActCost
        ' 
        colPrjMaActCost.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCost.Caption = "Actual Cost"
        colPrjMaActCost.DisplayFormat.FormatString = "c2"
        colPrjMaActCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCost.FieldName = "PrjMaActCost"
        colPrjMaActCost.MinWidth = 23
        colPrjMaActCost.Name = "colPrjMaActCost"
        colPrjMaActCost.Width = 87
        ' 
        ' colPrjMaActCostEqp
        ' 
        colPrjMaActCostEqp.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostEqp.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostEqp.Caption = "Actual Cost Equip"
        colPrjMaActCostEqp.DisplayFormat.FormatString = "c2"
        colPrjMaActCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostEqp.FieldName = "PrjMaActCostEqp"
        colPrjMaActCostEqp.MinWidth = 23
        colPrjMaActCostEqp.Name = "colPrjMaActCostEqp"
        colPrjMaActCostEqp.Width = 87
        ' 
        ' colPrjMaActCostLab
        ' 
        colPrjMaActCostLab.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostLab.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostLab.Caption = "Actual Cost Labor"
        colPrjMaActCostLab.DisplayFormat.FormatString = "c2"
        colPrjMaActCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostLab.FieldName = "PrjMaActCostLab"
        colPrjMaActCostLab.MinWidth = 23
        colPrjMaActCostLab.Name = "colPrjMaActCostLab"
        colPrjMaActCostLab.Width = 87
        ' 
        ' colPrjMaActCostLabHr
        ' 
        colPrjMaActCostLabHr.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostLabHr.Caption = "Actual Man Hours"
        colPrjMaActCostLabHr.DisplayFormat.FormatString = "n2"
        colPrjMaActCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostLabHr.FieldName = "PrjMaActCostLabHr"
        colPrjMaActCostLabHr.MinWidth = 23
        colPrjMaActCostLabHr.Name = "colPrjMaActCostLabHr"
        colPrjMaActCostLabHr.Width = 87
        ' 
        ' colPrjMaActCostMat
        ' 
        colPrjMaActCostMat.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostMat.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostMat.Caption = "Actual Cost Materials"
        colPrjMaActCostMat.DisplayFormat.FormatString = "c2"
        colPrjMaActCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostMat.FieldName = "PrjMaActCostMat"
        colPrjMaActCostMat.MinWidth = 23
        colPrjMaActCostMat.Name = "colPrjMaActCostMat"
        colPrjMaActCostMat.Width = 87
        ' 
        ' colPrjMaActCostOth
        ' 
        colPrjMaActCostOth.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostOth.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostOth.Caption = "Actual Cost Other"
        colPrjMaActCostOth.DisplayFormat.FormatString = "c2"
        colPrjMaActCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostOth.FieldName = "PrjMaActCostOth"
        colPrjMaActCostOth.MinWidth = 23
        colPrjMaActCostOth.Name = "colPrjMaActCostOth"
        colPrjMaActCostOth.Width = 87
        ' 
        ' colPrjMaActCostSub
        ' 
        colPrjMaActCostSub.AppearanceCell.Options.UseTextOptions = True
        colPrjMaActCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostSub.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaActCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaActCostSub.Caption = "Actual Cost Subs"
        colPrjMaActCostSub.DisplayFormat.FormatString = "c2"
        colPrjMaActCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActCostSub.FieldName = "PrjMaActCostSub"
        colPrjMaActCostSub.MinWidth = 23
        colPrjMaActCostSub.Name = "colPrjMaActCostSub"
        colPrjMaActCostSub.Width = 87
        ' 
        ' colCorMaActEndDate
        ' 
        colCorMaActEndDate.Caption = "Actual Finsh Date"
        colCorMaActEndDate.ColumnEdit = RepositoryItemDateEdit1
        colCorMaActEndDate.DisplayFormat.FormatString = "d"
        colCorMaActEndDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colCorMaActEndDate.FieldName = "CorMaActEndDate"
        colCorMaActEndDate.MinWidth = 23
        colCorMaActEndDate.Name = "colCorMaActEndDate"
        colCorMaActEndDate.Width = 87
        ' 
        ' colPrjMaActMargin
        ' 
        colPrjMaActMargin.Caption = "Actual Margin"
        colPrjMaActMargin.DisplayFormat.FormatString = "{0:p0} "
        colPrjMaActMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaActMargin.FieldName = "PrjMaActMargin"
        colPrjMaActMargin.MinWidth = 23
        colPrjMaActMargin.Name = "colPrjMaActMargin"
        colPrjMaActMargin.OptionsColumn.ReadOnly = True
        colPrjMaActMargin.Width = 87
        ' 
        ' colCorMaActStartDate
        ' 
        colCorMaActStartDate.Caption = "Actual Start Date"
        colCorMaActStartDate.ColumnEdit = RepositoryItemDateEdit1
        colCorMaActStartDate.DisplayFormat.FormatString = "d"
        colCorMaActStartDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colCorMaActStartDate.FieldName = "CorMaActStartDate"
        colCorMaActStartDate.MinWidth = 23
        colCorMaActStartDate.Name = "colCorMaActStartDate"
        colCorMaActStartDate.Width = 87
        ' 
        ' colPrjMaContBilled
        ' 
        colPrjMaContBilled.AppearanceCell.Options.UseTextOptions = True
        colPrjMaContBilled.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContBilled.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaContBilled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContBilled.Caption = "Change Order Billed "
        colPrjMaContBilled.DisplayFormat.FormatString = "c2"
        colPrjMaContBilled.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaContBilled.FieldName = "PrjMaContBilled"
        colPrjMaContBilled.MinWidth = 23
        colPrjMaContBilled.Name = "colPrjMaContBilled"
        colPrjMaContBilled.OptionsColumn.ReadOnly = True
        colPrjMaContBilled.Width = 87
        ' 
        ' colPrjMaContPrice
        ' 
        colPrjMaContPrice.AppearanceCell.Options.UseTextOptions = True
        colPrjMaContPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContPrice.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaContPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContPrice.Caption = "Change Order Total"
        colPrjMaContPrice.DisplayFormat.FormatString = "c2"
        colPrjMaContPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaContPrice.FieldName = "PrjMaContPrice"
        colPrjMaContPrice.MinWidth = 23
        colPrjMaContPrice.Name = "colPrjMaContPrice"
        colPrjMaContPrice.OptionsColumn.ReadOnly = True
        colPrjMaContPrice.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrjMaContPrice", "SUM={0:c2}")})
        colPrjMaContPrice.Width = 224
        ' 
        ' colPrjMaContRem
        ' 
        colPrjMaContRem.AppearanceCell.Options.UseTextOptions = True
        colPrjMaContRem.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContRem.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaContRem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaContRem.Caption = "Change Order Amount Remaining"
        colPrjMaContRem.DisplayFormat.FormatString = "c2"
        colPrjMaContRem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaContRem.FieldName = "PrjMaContRem"
        colPrjMaContRem.MinWidth = 23
        colPrjMaContRem.Name = "colPrjMaContRem"
        colPrjMaContRem.OptionsColumn.ReadOnly = True
        colPrjMaContRem.Width = 87
        ' 
        ' colPrjMaDirCost
        ' 
        colPrjMaDirCost.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCost.Caption = "Direct Cost"
        colPrjMaDirCost.DisplayFormat.FormatString = "c2"
        colPrjMaDirCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCost.FieldName = "PrjMaDirCost"
        colPrjMaDirCost.MinWidth = 23
        colPrjMaDirCost.Name = "colPrjMaDirCost"
        colPrjMaDirCost.OptionsColumn.ReadOnly = True
        colPrjMaDirCost.Width = 133
        ' 
        ' colPrjMaDirCostEqp
        ' 
        colPrjMaDirCostEqp.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostEqp.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostEqp.Caption = "Direct Equipment Cost"
        colPrjMaDirCostEqp.DisplayFormat.FormatString = "c2"
        colPrjMaDirCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostEqp.FieldName = "PrjMaDirCostEqp"
        colPrjMaDirCostEqp.MinWidth = 23
        colPrjMaDirCostEqp.Name = "colPrjMaDirCostEqp"
        colPrjMaDirCostEqp.OptionsColumn.ReadOnly = True
        colPrjMaDirCostEqp.Width = 87
        ' 
        ' colPrjMaDirCostLab
        ' 
        colPrjMaDirCostLab.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostLab.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostLab.Caption = "Direct Labor Cost"
        colPrjMaDirCostLab.DisplayFormat.FormatString = "c2"
        colPrjMaDirCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostLab.FieldName = "PrjMaDirCostLab"
        colPrjMaDirCostLab.MinWidth = 23
        colPrjMaDirCostLab.Name = "colPrjMaDirCostLab"
        colPrjMaDirCostLab.OptionsColumn.ReadOnly = True
        colPrjMaDirCostLab.Width = 87
        ' 
        ' colPrjMaDirCostLabHr
        ' 
        colPrjMaDirCostLabHr.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostLabHr.Caption = "Direct Man Hours"
        colPrjMaDirCostLabHr.DisplayFormat.FormatString = "n2"
        colPrjMaDirCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostLabHr.FieldName = "PrjMaDirCostLabHr"
        colPrjMaDirCostLabHr.MinWidth = 23
        colPrjMaDirCostLabHr.Name = "colPrjMaDirCostLabHr"
        colPrjMaDirCostLabHr.OptionsColumn.ReadOnly = True
        colPrjMaDirCostLabHr.Width = 87
        ' 
        ' colPrjMaDirCostMat
        ' 
        colPrjMaDirCostMat.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostMat.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostMat.Caption = "Direct Material Cost"
        colPrjMaDirCostMat.DisplayFormat.FormatString = "c2"
        colPrjMaDirCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostMat.FieldName = "PrjMaDirCostMat"
        colPrjMaDirCostMat.MinWidth = 23
        colPrjMaDirCostMat.Name = "colPrjMaDirCostMat"
        colPrjMaDirCostMat.OptionsColumn.ReadOnly = True
        colPrjMaDirCostMat.Width = 87
        ' 
        ' colPrjMaDirCostOth
        ' 
        colPrjMaDirCostOth.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostOth.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostOth.Caption = "Direct Other Cost"
        colPrjMaDirCostOth.DisplayFormat.FormatString = "c2"
        colPrjMaDirCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostOth.FieldName = "PrjMaDirCostOth"
        colPrjMaDirCostOth.MinWidth = 23
        colPrjMaDirCostOth.Name = "colPrjMaDirCostOth"
        colPrjMaDirCostOth.OptionsColumn.ReadOnly = True
        colPrjMaDirCostOth.Width = 87
        ' 
        ' colPrjMaDirCostSub
        ' 
        colPrjMaDirCostSub.AppearanceCell.Options.UseTextOptions = True
        colPrjMaDirCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostSub.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaDirCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaDirCostSub.Caption = "Direct Sub Cost"
        colPrjMaDirCostSub.DisplayFormat.FormatString = "c2"
        colPrjMaDirCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaDirCostSub.FieldName = "PrjMaDirCostSub"
        colPrjMaDirCostSub.MinWidth = 23
        colPrjMaDirCostSub.Name = "colPrjMaDirCostSub"
        colPrjMaDirCostSub.OptionsColumn.ReadOnly = True
        colPrjMaDirCostSub.Width = 87
        ' 
        ' colCorMaDur
        ' 
        colCorMaDur.Caption = "Duration"
        colCorMaDur.FieldName = "CorMaDur"
        colCorMaDur.MinWidth = 23
        colCorMaDur.Name = "colCorMaDur"
        colCorMaDur.Width = 87
        ' 
        ' colPrjMaDurTy
        ' 
        colPrjMaDurTy.Caption = "Duration Type"
        colPrjMaDurTy.FieldName = "PrjMaDurTy"
        colPrjMaDurTy.MinWidth = 23
        colPrjMaDurTy.Name = "colPrjMaDurTy"
        colPrjMaDurTy.Width = 87
        ' 
        ' colCorMaBy
        ' 
        colCorMaBy.Caption = "Sent By"
        colCorMaBy.FieldName = "CorMaBy"
        colCorMaBy.MinWidth = 23
        colCorMaBy.Name = "colCorMaBy"
        colCorMaBy.Width = 87
        ' 
        ' colPrjMaEstFee
        ' 
        colPrjMaEstFee.Caption = "Estimated Fee"
        colPrjMaEstFee.DisplayFormat.FormatString = "c2"
        colPrjMaEstFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstFee.FieldName = "PrjMaEstFee"
        colPrjMaEstFee.MinWidth = 23
        colPrjMaEstFee.Name = "colPrjMaEstFee"
        colPrjMaEstFee.OptionsColumn.ReadOnly = True
        colPrjMaEstFee.Width = 131
        ' 
        ' colCorMaReqBy
        ' 
        colCorMaReqBy.Caption = "Requested By"
        colCorMaReqBy.FieldName = "CorMaReqBy"
        colCorMaReqBy.MinWidth = 23
        colCorMaReqBy.Name = "colCorMaReqBy"
        colCorMaReqBy.Width = 87
        ' 
        ' colPrjMaEstMargin
        ' 
        colPrjMaEstMargin.Caption = "Estimated Margin"
        colPrjMaEstMargin.DisplayFormat.FormatString = "{0:p2}"
        colPrjMaEstMargin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstMargin.FieldName = "PrjMaEstMargin"
        colPrjMaEstMargin.MinWidth = 23
        colPrjMaEstMargin.Name = "colPrjMaEstMargin"
        colPrjMaEstMargin.OptionsColumn.ReadOnly = True
        colPrjMaEstMargin.Width = 131
        ' 
        ' colPrjMaEstVal
        ' 
        colPrjMaEstVal.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstVal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstVal.Caption = "Estimated Value"
        colPrjMaEstVal.DisplayFormat.FormatString = "c2"
        colPrjMaEstVal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstVal.FieldName = "PrjMaEstVal"
        colPrjMaEstVal.MinWidth = 23
        colPrjMaEstVal.Name = "colPrjMaEstVal"
        colPrjMaEstVal.Width = 255
        ' 
        ' colasset_ma_Id
        ' 
        colasset_ma_Id.Caption = "Asset"
        colasset_ma_Id.FieldName = "asset_ma_Id"
        colasset_ma_Id.MinWidth = 23
        colasset_ma_Id.Name = "colasset_ma_Id"
        colasset_ma_Id.OptionsColumn.ReadOnly = True
        colasset_ma_Id.Width = 87
        ' 
        ' colasset_ma_Desc
        ' 
        colasset_ma_Desc.Caption = "Asset Description"
        colasset_ma_Desc.FieldName = "asset_ma_Id"
        colasset_ma_Desc.Name = "colasset_ma_Desc"
        colasset_ma_Desc.OptionsColumn.ReadOnly = True
        ' 
        ' colCorMaTo
        ' 
        colCorMaTo.Caption = "Sent To"
        colCorMaTo.FieldName = "CorMaTo"
        colCorMaTo.Name = "colCorMaTo"
        ' 
        ' colCorMaWorkPerfSummary
        ' 
        colCorMaWorkPerfSummary.Caption = "Work Performed Summary"
        colCorMaWorkPerfSummary.FieldName = "CorMaWorkPerfSummary"
        colCorMaWorkPerfSummary.Name = "colCorMaWorkPerfSummary"
        ' 
        ' colCorMaLoc
        ' 
        colCorMaLoc.Caption = "Location/Address"
        colCorMaLoc.FieldName = "CorMaLoc"
        colCorMaLoc.MinWidth = 23
        colCorMaLoc.Name = "colCorMaLoc"
        colCorMaLoc.Width = 87
        ' 
        ' colCorMaLocCity
        ' 
        colCorMaLocCity.Caption = "City"
        colCorMaLocCity.FieldName = "CorMaLocCity"
        colCorMaLocCity.MinWidth = 23
        colCorMaLocCity.Name = "colCorMaLocCity"
        colCorMaLocCity.Width = 87
        ' 
        ' colCorMaLocGoogle
        ' 
        colCorMaLocGoogle.Caption = "Map Link"
        colCorMaLocGoogle.FieldName = "CorMaLocGoogle"
        colCorMaLocGoogle.MinWidth = 23
        colCorMaLocGoogle.Name = "colCorMaLocGoogle"
        colCorMaLocGoogle.Width = 87
        ' 
        ' colCorMaLocParcel
        ' 
        colCorMaLocParcel.Caption = "Parcel"
        colCorMaLocParcel.FieldName = "CorMaLocParcel"
        colCorMaLocParcel.MinWidth = 23
        colCorMaLocParcel.Name = "colCorMaLocParcel"
        colCorMaLocParcel.Width = 87
        ' 
        ' colCorMaLocState
        ' 
        colCorMaLocState.AppearanceCell.Options.UseTextOptions = True
        colCorMaLocState.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colCorMaLocState.Caption = "State"
        colCorMaLocState.FieldName = "CorMaLocState"
        colCorMaLocState.MinWidth = 23
        colCorMaLocState.Name = "colCorMaLocState"
        colCorMaLocState.Width = 87
        ' 
        ' colCorMaLocZip
        ' 
        colCorMaLocZip.AppearanceCell.Options.UseTextOptions = True
        colCorMaLocZip.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colCorMaLocZip.Caption = "Zip Code"
        colCorMaLocZip.FieldName = "CorMaLocZip"
        colCorMaLocZip.MinWidth = 23
        colCorMaLocZip.Name = "colCorMaLocZip"
        colCorMaLocZip.Width = 87
        ' 
        ' colCorMaNo
        ' 
        colCorMaNo.Caption = "Notes"
        colCorMaNo.FieldName = "CorMaNo"
        colCorMaNo.MinWidth = 23
        colCorMaNo.Name = "colCorMaNo"
        colCorMaNo.Width = 87
        ' 
        ' colPrjMaOhCost
        ' 
        colPrjMaOhCost.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCost.Caption = "OH Cost"
        colPrjMaOhCost.DisplayFormat.FormatString = "c2"
        colPrjMaOhCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCost.FieldName = "PrjMaOhCost"
        colPrjMaOhCost.MinWidth = 23
        colPrjMaOhCost.Name = "colPrjMaOhCost"
        colPrjMaOhCost.Width = 144
        ' 
        ' colCorMaOwn
        ' 
        colCorMaOwn.Caption = "Owner"
        colCorMaOwn.FieldName = "CorMaOwn"
        colCorMaOwn.MinWidth = 23
        colCorMaOwn.Name = "colCorMaOwn"
        colCorMaOwn.Width = 301
        ' 
        ' colCorMaNu
        ' 
        colCorMaNu.AppearanceCell.Options.UseTextOptions = True
        colCorMaNu.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colCorMaNu.Caption = "Change Order No."
        colCorMaNu.FieldName = "CorMaNu"
        colCorMaNu.MinWidth = 23
        colCorMaNu.Name = "colCorMaNu"
        colCorMaNu.Width = 265
        ' 
        ' colCorMaSchStartDate
        ' 
        colCorMaSchStartDate.Caption = "Sched Start Date"
        colCorMaSchStartDate.ColumnEdit = RepositoryItemDateEdit1
        colCorMaSchStartDate.FieldName = "CorMaSchStartDate"
        colCorMaSchStartDate.MinWidth = 23
        colCorMaSchStartDate.Name = "colCorMaSchStartDate"
        colCorMaSchStartDate.Width = 87
        ' 
        ' colCorMaSchEndDate
        ' 
        colCorMaSchEndDate.Caption = "Sched End Date"
        colCorMaSchEndDate.FieldName = "CorMaSchEndDate"
        colCorMaSchEndDate.MinWidth = 23
        colCorMaSchEndDate.Name = "colCorMaSchEndDate"
        colCorMaSchEndDate.Width = 87
        ' 
        ' colPrjMaPrjManId
        ' 
        colPrjMaPrjManId.Caption = "Project Manager"
        colPrjMaPrjManId.FieldName = "PrjMaPrjManId"
        colPrjMaPrjManId.MinWidth = 23
        colPrjMaPrjManId.Name = "colPrjMaPrjManId"
        colPrjMaPrjManId.Width = 87
        ' 
        ' colCorMaReqStartDate
        ' 
        colCorMaReqStartDate.Caption = "Requsted Start Date"
        colCorMaReqStartDate.FieldName = "CorMaReqStartDate"
        colCorMaReqStartDate.MinWidth = 23
        colCorMaReqStartDate.Name = "colCorMaReqStartDate"
        colCorMaReqStartDate.Width = 87
        ' 
        ' colCorMaReqCompDate
        ' 
        colCorMaReqCompDate.Caption = "Requested Finish Date"
        colCorMaReqCompDate.FieldName = "CorMaReqCompDate"
        colCorMaReqCompDate.MinWidth = 23
        colCorMaReqCompDate.Name = "colCorMaReqCompDate"
        colCorMaReqCompDate.Width = 87
        ' 
        ' colCorMaSco
        ' 
        colCorMaSco.Caption = "Change Order Scope"
        colCorMaSco.ColumnEdit = RepositoryItemMemoExEdit1
        colCorMaSco.FieldName = "CorMaSco"
        colCorMaSco.MinWidth = 23
        colCorMaSco.Name = "colCorMaSco"
        colCorMaSco.Visible = True
        colCorMaSco.VisibleIndex = 4
        colCorMaSco.Width = 384
        ' 
        ' RepositoryItemMemoExEdit1
        ' 
        RepositoryItemMemoExEdit1.AutoHeight = False
        RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        ' 
        ' colPrjMaTarget
        ' 
        colPrjMaTarget.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTarget.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTarget.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTarget.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTarget.Caption = "Target Markup"
        colPrjMaTarget.DisplayFormat.FormatString = "{0:p0} "
        colPrjMaTarget.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTarget.FieldName = "PrjMaTarget"
        colPrjMaTarget.MinWidth = 23
        colPrjMaTarget.Name = "colPrjMaTarget"
        colPrjMaTarget.Width = 105
        ' 
        ' colPrjMaTargetFee
        ' 
        colPrjMaTargetFee.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTargetFee.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTargetFee.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTargetFee.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTargetFee.Caption = "Target Fee"
        colPrjMaTargetFee.DisplayFormat.FormatString = "c2"
        colPrjMaTargetFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTargetFee.FieldName = "PrjMaTargetFee"
        colPrjMaTargetFee.MinWidth = 23
        colPrjMaTargetFee.Name = "colPrjMaTargetFee"
        colPrjMaTargetFee.Width = 123
        ' 
        ' colPrjMaTargetPrice
        ' 
        colPrjMaTargetPrice.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTargetPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTargetPrice.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTargetPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTargetPrice.Caption = "Target Price"
        colPrjMaTargetPrice.DisplayFormat.FormatString = "c2"
        colPrjMaTargetPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTargetPrice.FieldName = "PrjMaTargetPrice"
        colPrjMaTargetPrice.MinWidth = 23
        colPrjMaTargetPrice.Name = "colPrjMaTargetPrice"
        colPrjMaTargetPrice.OptionsColumn.ReadOnly = True
        colPrjMaTargetPrice.Width = 128
        ' 
        ' colPrjMaTotCost
        ' 
        colPrjMaTotCost.AppearanceCell.Options.UseTextOptions = True
        colPrjMaTotCost.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTotCost.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaTotCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaTotCost.Caption = "Total Cost"
        colPrjMaTotCost.DisplayFormat.FormatString = "c2"
        colPrjMaTotCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaTotCost.FieldName = "PrjMaTotCost"
        colPrjMaTotCost.MinWidth = 23
        colPrjMaTotCost.Name = "colPrjMaTotCost"
        colPrjMaTotCost.Visible = True
        colPrjMaTotCost.VisibleIndex = 3
        colPrjMaTotCost.Width = 164
        ' 
        ' colPrjMaId
        ' 
        colPrjMaId.Caption = "Project"
        colPrjMaId.FieldName = "PrjMaId"
        colPrjMaId.MinWidth = 23
        colPrjMaId.Name = "colPrjMaId"
        colPrjMaId.OptionsColumn.ReadOnly = True
        colPrjMaId.Width = 300
        ' 
        ' colCorMaDaRev
        ' 
        colCorMaDaRev.Caption = "Date Revised"
        colCorMaDaRev.FieldName = "CorMaDaRev"
        colCorMaDaRev.MinWidth = 23
        colCorMaDaRev.Name = "colCorMaDaRev"
        colCorMaDaRev.Width = 87
        ' 
        ' colCorMaDaApp
        ' 
        colCorMaDaApp.Caption = "Date Approved"
        colCorMaDaApp.FieldName = "CorMaDaApp"
        colCorMaDaApp.MinWidth = 23
        colCorMaDaApp.Name = "colCorMaDaApp"
        colCorMaDaApp.Width = 87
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
        colPrjMaOhCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        colPrjMaOhCostLab.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostLab.Caption = "OH Labor"
        colPrjMaOhCostLab.DisplayFormat.FormatString = "c2"
        colPrjMaOhCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostLab.FieldName = "PrjMaOhCostLab"
        colPrjMaOhCostLab.Name = "colPrjMaOhCostLab"
        colPrjMaOhCostLab.OptionsColumn.ReadOnly = True
        ' 
        ' colPrjMaOhCostLabHr
        ' 
        colPrjMaOhCostLabHr.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostLabHr.Caption = "OH Labor Hrs"
        colPrjMaOhCostLabHr.DisplayFormat.FormatString = "n2"
        colPrjMaOhCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostLabHr.FieldName = "PrjMaOhCostLabHr"
        colPrjMaOhCostLabHr.Name = "colPrjMaOhCostLabHr"
        colPrjMaOhCostLabHr.OptionsColumn.ReadOnly = True
        ' 
        ' colPrjMaOhCostMat
        ' 
        colPrjMaOhCostMat.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        colPrjMaOhCostMat.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostMat.Caption = "OH Materials"
        colPrjMaOhCostMat.DisplayFormat.FormatString = "c2"
        colPrjMaOhCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostMat.FieldName = "PrjMaOhCostMat"
        colPrjMaOhCostMat.Name = "colPrjMaOhCostMat"
        colPrjMaOhCostMat.OptionsColumn.ReadOnly = True
        ' 
        ' colPrjMaOhCostEqp
        ' 
        colPrjMaOhCostEqp.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        colPrjMaOhCostEqp.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostEqp.Caption = "OH Equipment"
        colPrjMaOhCostEqp.DisplayFormat.FormatString = "c2"
        colPrjMaOhCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostEqp.FieldName = "PrjMaOhCostEqp"
        colPrjMaOhCostEqp.Name = "colPrjMaOhCostEqp"
        colPrjMaOhCostEqp.OptionsColumn.ReadOnly = True
        ' 
        ' colPrjMaOhCostSub
        ' 
        colPrjMaOhCostSub.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        colPrjMaOhCostSub.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostSub.Caption = "OH Subs"
        colPrjMaOhCostSub.DisplayFormat.FormatString = "c2"
        colPrjMaOhCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostSub.FieldName = "PrjMaOhCostSub"
        colPrjMaOhCostSub.Name = "colPrjMaOhCostSub"
        colPrjMaOhCostSub.OptionsColumn.ReadOnly = True
        ' 
        ' colPrjMaOhCostOth
        ' 
        colPrjMaOhCostOth.AppearanceCell.Options.UseTextOptions = True
        colPrjMaOhCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        colPrjMaOhCostOth.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaOhCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaOhCostOth.Caption = "OH Other"
        colPrjMaOhCostOth.DisplayFormat.FormatString = "c2"
        colPrjMaOhCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaOhCostOth.FieldName = "PrjMaOhCostOth"
        colPrjMaOhCostOth.Name = "colPrjMaOhCostOth"
        colPrjMaOhCostOth.OptionsColumn.ReadOnly = True
        ' 
        ' colPrjMaEstCostLab
        ' 
        colPrjMaEstCostLab.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostLab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        colPrjMaEstCostLab.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostLab.Caption = "Est Labor"
        colPrjMaEstCostLab.DisplayFormat.FormatString = "c2"
        colPrjMaEstCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostLab.FieldName = "PrjMaEstCostLab"
        colPrjMaEstCostLab.Name = "colPrjMaEstCostLab"
        colPrjMaEstCostLab.OptionsColumn.ReadOnly = True
        ' 
        ' colPrjMaEstCostLabHr
        ' 
        colPrjMaEstCostLabHr.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostLabHr.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostLabHr.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostLabHr.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostLabHr.Caption = "Est Labor Hrs"
        colPrjMaEstCostLabHr.DisplayFormat.FormatString = "n2"
        colPrjMaEstCostLabHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostLabHr.FieldName = "PrjMaEstCostLabHr"
        colPrjMaEstCostLabHr.Name = "colPrjMaEstCostLabHr"
        colPrjMaEstCostLabHr.OptionsColumn.ReadOnly = True
        ' 
        ' colPrjMaEstCostMat
        ' 
        colPrjMaEstCostMat.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        colPrjMaEstCostMat.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostMat.Caption = "Est Materials"
        colPrjMaEstCostMat.DisplayFormat.FormatString = "c2"
        colPrjMaEstCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostMat.FieldName = "PrjMaEstCostMat"
        colPrjMaEstCostMat.Name = "colPrjMaEstCostMat"
        colPrjMaEstCostMat.OptionsColumn.ReadOnly = True
        ' 
        ' colPrjMaEstCostEqp
        ' 
        colPrjMaEstCostEqp.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostEqp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        colPrjMaEstCostEqp.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostEqp.Caption = "Est Equipment"
        colPrjMaEstCostEqp.DisplayFormat.FormatString = "c2"
        colPrjMaEstCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostEqp.FieldName = "PrjMaEstCostEqp"
        colPrjMaEstCostEqp.Name = "colPrjMaEstCostEqp"
        colPrjMaEstCostEqp.OptionsColumn.ReadOnly = True
        ' 
        ' colPrjMaEstCostSub
        ' 
        colPrjMaEstCostSub.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        colPrjMaEstCostSub.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostSub.Caption = "Est Subs"
        colPrjMaEstCostSub.DisplayFormat.FormatString = "c2"
        colPrjMaEstCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostSub.FieldName = "PrjMaEstCostSub"
        colPrjMaEstCostSub.Name = "colPrjMaEstCostSub"
        colPrjMaEstCostSub.OptionsColumn.ReadOnly = True
        ' 
        ' colPrjMaEstCostOth
        ' 
        colPrjMaEstCostOth.AppearanceCell.Options.UseTextOptions = True
        colPrjMaEstCostOth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        colPrjMaEstCostOth.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaEstCostOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        colPrjMaEstCostOth.Caption = "Est Other"
        colPrjMaEstCostOth.DisplayFormat.FormatString = "c2"
        colPrjMaEstCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjMaEstCostOth.FieldName = "PrjMaEstCostOth"
        colPrjMaEstCostOth.Name = "colPrjMaEstCostOth"
        colPrjMaEstCostOth.OptionsColumn.ReadOnly = True
        ' 
        ' xucWorkOrderInfo
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        Controls.Add(grcWorkOrders)
        Name = "xucWorkOrderInfo"
        Size = New Size(1103, 332)
        CType(grcWorkOrders, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvWorkOrders, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemMemoEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemDateEdit1.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemDateEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemMemoExEdit1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub
    Friend WithEvents grcWorkOrders As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvWorkOrders As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCorMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaStId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaTyId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaDaIni As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents colCorMaOwnNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActCostSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaActEndDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaActMargin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaActStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContBilled As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContRem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDirCostSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaDur As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaDurTy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaReqBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstMargin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstVal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colasset_ma_Id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaLoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaLocCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaLocGoogle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaLocParcel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaLocState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaLocZip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaOwn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaSchStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaSchEndDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaPrjManId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaReqStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaReqCompDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaSco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaTarget As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaTargetFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaTargetPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaTotCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaDaRev As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaDaApp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colasset_ma_Desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaWorkPerfSummary As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit

End Class
