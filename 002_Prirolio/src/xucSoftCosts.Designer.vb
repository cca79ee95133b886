<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xucSoftCosts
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
        dgvProjectSoftCostItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        colPayItemId = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectAddItemAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        colSoftCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        colSoftCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        colSoftCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        colSoftCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        colSoftCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        grcProjectSoftCost = New DevExpress.XtraGrid.GridControl()
        dgvProjectSoftCost = New DevExpress.XtraGrid.Views.Grid.GridView()
        colProjectSoftCostLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostValue = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostType = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostCalcBasisLabor = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostCalcBasisEquip = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostCalcBasisMaterial = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostCalcBasisSubcontract = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostCalcBasisOther = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostCalcType = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostCalcItem = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectId = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostAmountAllocated = New DevExpress.XtraGrid.Columns.GridColumn()
        colProjectSoftCostBasisAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjSoftCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjSoftCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjSoftCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjSoftCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
        colPrjSoftCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(dgvProjectSoftCostItems, ComponentModel.ISupportInitialize).BeginInit()
        CType(grcProjectSoftCost, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvProjectSoftCost, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' dgvProjectSoftCostItems
        ' 
        dgvProjectSoftCostItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colPayItemId, colProjectAddItemAmount, colSoftCostLab, colSoftCostEqp, colSoftCostMat, colSoftCostSub, colSoftCostOth})
        dgvProjectSoftCostItems.DetailHeight = 295
        dgvProjectSoftCostItems.GridControl = grcProjectSoftCost
        dgvProjectSoftCostItems.Name = "dgvProjectSoftCostItems"
        dgvProjectSoftCostItems.OptionsEditForm.PopupEditFormWidth = 622
        dgvProjectSoftCostItems.OptionsView.ColumnAutoWidth = False
        dgvProjectSoftCostItems.OptionsView.ShowGroupPanel = False
        dgvProjectSoftCostItems.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colPayItemId, DevExpress.Data.ColumnSortOrder.Ascending)})
        ' 
        ' colPayItemId
        ' 
        colPayItemId.Caption = "Pay Item"
        colPayItemId.FieldName = "PayItemId"
        colPayItemId.MinWidth = 19
        colPayItemId.Name = "colPayItemId"
        colPayItemId.OptionsColumn.ReadOnly = True
        colPayItemId.Visible = True
        colPayItemId.VisibleIndex = 0
        colPayItemId.Width = 398
        ' 
        ' colProjectAddItemAmount
        ' 
        colProjectAddItemAmount.Caption = "Total Soft Cost"
        colProjectAddItemAmount.DisplayFormat.FormatString = "c2"
        colProjectAddItemAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colProjectAddItemAmount.FieldName = "ProjectAddItemAmount"
        colProjectAddItemAmount.MinWidth = 19
        colProjectAddItemAmount.Name = "colProjectAddItemAmount"
        colProjectAddItemAmount.OptionsColumn.ReadOnly = True
        colProjectAddItemAmount.Visible = True
        colProjectAddItemAmount.VisibleIndex = 1
        colProjectAddItemAmount.Width = 125
        ' 
        ' colSoftCostLab
        ' 
        colSoftCostLab.Caption = "Labor Soft Cost"
        colSoftCostLab.DisplayFormat.FormatString = "c2"
        colSoftCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colSoftCostLab.FieldName = "SoftCostLab"
        colSoftCostLab.Name = "colSoftCostLab"
        colSoftCostLab.OptionsColumn.ReadOnly = True
        colSoftCostLab.Visible = True
        colSoftCostLab.VisibleIndex = 2
        colSoftCostLab.Width = 125
        ' 
        ' colSoftCostEqp
        ' 
        colSoftCostEqp.Caption = "Equip Soft Cost"
        colSoftCostEqp.DisplayFormat.FormatString = "c2"
        colSoftCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colSoftCostEqp.FieldName = "SoftCostEqp"
        colSoftCostEqp.Name = "colSoftCostEqp"
        colSoftCostEqp.OptionsColumn.ReadOnly = True
        colSoftCostEqp.Visible = True
        colSoftCostEqp.VisibleIndex = 3
        colSoftCostEqp.Width = 125
        ' 
        ' colSoftCostMat
        ' 
        colSoftCostMat.Caption = "Material Soft Cost"
        colSoftCostMat.DisplayFormat.FormatString = "c2"
        colSoftCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colSoftCostMat.FieldName = "SoftCostMat"
        colSoftCostMat.Name = "colSoftCostMat"
        colSoftCostMat.OptionsColumn.ReadOnly = True
        colSoftCostMat.Visible = True
        colSoftCostMat.VisibleIndex = 4
        colSoftCostMat.Width = 125
        ' 
        ' colSoftCostSub
        ' 
        colSoftCostSub.Caption = "Sub Soft Cost"
        colSoftCostSub.DisplayFormat.FormatString = "c2"
        colSoftCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colSoftCostSub.FieldName = "SoftCostSub"
        colSoftCostSub.Name = "colSoftCostSub"
        colSoftCostSub.OptionsColumn.ReadOnly = True
        colSoftCostSub.Visible = True
        colSoftCostSub.VisibleIndex = 5
        colSoftCostSub.Width = 125
        ' 
        ' colSoftCostOth
        ' 
        colSoftCostOth.Caption = "Other Soft Cost"
        colSoftCostOth.DisplayFormat.FormatString = "c2"
        colSoftCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colSoftCostOth.FieldName = "SoftCostOth"
        colSoftCostOth.Name = "colSoftCostOth"
        colSoftCostOth.OptionsColumn.ReadOnly = True
        colSoftCostOth.Visible = True
        colSoftCostOth.VisibleIndex = 6
        colSoftCostOth.Width = 125
        ' 
        ' grcProjectSoftCost
        ' 
        grcProjectSoftCost.DataMember = "Query"
        grcProjectSoftCost.Dock = DockStyle.Fill
        grcProjectSoftCost.EmbeddedNavigator.Margin = New Padding(2, 3, 2, 3)
        grcProjectSoftCost.Location = New Point(0, 0)
        grcProjectSoftCost.MainView = dgvProjectSoftCost
        grcProjectSoftCost.Margin = New Padding(2, 3, 2, 3)
        grcProjectSoftCost.Name = "grcProjectSoftCost"
        grcProjectSoftCost.Size = New Size(955, 615)
        grcProjectSoftCost.TabIndex = 3
        grcProjectSoftCost.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvProjectSoftCost, dgvProjectSoftCostItems})
        ' 
        ' dgvProjectSoftCost
        ' 
        dgvProjectSoftCost.Appearance.HeaderPanel.Options.UseTextOptions = True
        dgvProjectSoftCost.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        dgvProjectSoftCost.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        dgvProjectSoftCost.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colProjectSoftCostLibId, colProjectSoftCostSequence, colProjectSoftCostDesc, colProjectSoftCostValue, colProjectSoftCostType, colProjectSoftCostCalcBasisLabor, colProjectSoftCostCalcBasisEquip, colProjectSoftCostCalcBasisMaterial, colProjectSoftCostCalcBasisSubcontract, colProjectSoftCostCalcBasisOther, colProjectSoftCostCalcType, colProjectSoftCostCalcItem, colProjectSoftCostNotes, colProjectId, colProjectSoftCostAmount, colProjectSoftCostAmountAllocated, colProjectSoftCostBasisAmount, colPrjSoftCostLab, colPrjSoftCostEqp, colPrjSoftCostMat, colPrjSoftCostSub, colPrjSoftCostOth})
        dgvProjectSoftCost.DetailHeight = 295
        dgvProjectSoftCost.GridControl = grcProjectSoftCost
        dgvProjectSoftCost.Name = "dgvProjectSoftCost"
        dgvProjectSoftCost.OptionsDetail.EnableMasterViewMode = False
        dgvProjectSoftCost.OptionsEditForm.PopupEditFormWidth = 622
        dgvProjectSoftCost.OptionsSelection.MultiSelect = True
        dgvProjectSoftCost.OptionsView.ColumnAutoWidth = False
        dgvProjectSoftCost.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        dgvProjectSoftCost.OptionsView.ShowFooter = True
        dgvProjectSoftCost.OptionsView.ShowGroupPanel = False
        dgvProjectSoftCost.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colProjectSoftCostSequence, DevExpress.Data.ColumnSortOrder.Ascending)})
        ' 
        ' colProjectSoftCostLibId
        ' 
        colProjectSoftCostLibId.Caption = "Soft Cost Library Id"
        colProjectSoftCostLibId.FieldName = "ProjectSoftCostLibId"
        colProjectSoftCostLibId.MinWidth = 15
        colProjectSoftCostLibId.Name = "colProjectSoftCostLibId"
        colProjectSoftCostLibId.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostLibId.Width = 57
        ' 
        ' colProjectSoftCostSequence
        ' 
        colProjectSoftCostSequence.Caption = "Sequence"
        colProjectSoftCostSequence.FieldName = "ProjectSoftCostSequence"
        colProjectSoftCostSequence.MinWidth = 16
        colProjectSoftCostSequence.Name = "colProjectSoftCostSequence"
        colProjectSoftCostSequence.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostSequence.Visible = True
        colProjectSoftCostSequence.VisibleIndex = 0
        colProjectSoftCostSequence.Width = 74
        ' 
        ' colProjectSoftCostDesc
        ' 
        colProjectSoftCostDesc.Caption = "Description"
        colProjectSoftCostDesc.FieldName = "ProjectSoftCostDesc"
        colProjectSoftCostDesc.MinWidth = 15
        colProjectSoftCostDesc.Name = "colProjectSoftCostDesc"
        colProjectSoftCostDesc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostDesc.Visible = True
        colProjectSoftCostDesc.VisibleIndex = 1
        colProjectSoftCostDesc.Width = 172
        ' 
        ' colProjectSoftCostValue
        ' 
        colProjectSoftCostValue.Caption = "Value"
        colProjectSoftCostValue.DisplayFormat.FormatString = "n4"
        colProjectSoftCostValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colProjectSoftCostValue.FieldName = "ProjectSoftCostValue"
        colProjectSoftCostValue.MinWidth = 15
        colProjectSoftCostValue.Name = "colProjectSoftCostValue"
        colProjectSoftCostValue.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostValue.Visible = True
        colProjectSoftCostValue.VisibleIndex = 3
        colProjectSoftCostValue.Width = 64
        ' 
        ' colProjectSoftCostType
        ' 
        colProjectSoftCostType.Caption = "Type"
        colProjectSoftCostType.FieldName = "ProjectSoftCostType"
        colProjectSoftCostType.MinWidth = 15
        colProjectSoftCostType.Name = "colProjectSoftCostType"
        colProjectSoftCostType.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostType.OptionsColumn.ReadOnly = True
        colProjectSoftCostType.Width = 96
        ' 
        ' colProjectSoftCostCalcBasisLabor
        ' 
        colProjectSoftCostCalcBasisLabor.Caption = "Labor"
        colProjectSoftCostCalcBasisLabor.FieldName = "ProjectSoftCostCalcBasisLabor"
        colProjectSoftCostCalcBasisLabor.MinWidth = 15
        colProjectSoftCostCalcBasisLabor.Name = "colProjectSoftCostCalcBasisLabor"
        colProjectSoftCostCalcBasisLabor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostCalcBasisLabor.Visible = True
        colProjectSoftCostCalcBasisLabor.VisibleIndex = 7
        colProjectSoftCostCalcBasisLabor.Width = 65
        ' 
        ' colProjectSoftCostCalcBasisEquip
        ' 
        colProjectSoftCostCalcBasisEquip.Caption = "Equip"
        colProjectSoftCostCalcBasisEquip.FieldName = "ProjectSoftCostCalcBasisEquip"
        colProjectSoftCostCalcBasisEquip.MinWidth = 15
        colProjectSoftCostCalcBasisEquip.Name = "colProjectSoftCostCalcBasisEquip"
        colProjectSoftCostCalcBasisEquip.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostCalcBasisEquip.Visible = True
        colProjectSoftCostCalcBasisEquip.VisibleIndex = 9
        colProjectSoftCostCalcBasisEquip.Width = 65
        ' 
        ' colProjectSoftCostCalcBasisMaterial
        ' 
        colProjectSoftCostCalcBasisMaterial.Caption = "Material"
        colProjectSoftCostCalcBasisMaterial.FieldName = "ProjectSoftCostCalcBasisMaterial"
        colProjectSoftCostCalcBasisMaterial.MinWidth = 15
        colProjectSoftCostCalcBasisMaterial.Name = "colProjectSoftCostCalcBasisMaterial"
        colProjectSoftCostCalcBasisMaterial.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostCalcBasisMaterial.Visible = True
        colProjectSoftCostCalcBasisMaterial.VisibleIndex = 11
        colProjectSoftCostCalcBasisMaterial.Width = 65
        ' 
        ' colProjectSoftCostCalcBasisSubcontract
        ' 
        colProjectSoftCostCalcBasisSubcontract.Caption = "Sub"
        colProjectSoftCostCalcBasisSubcontract.FieldName = "ProjectSoftCostCalcBasisSubcontract"
        colProjectSoftCostCalcBasisSubcontract.MinWidth = 15
        colProjectSoftCostCalcBasisSubcontract.Name = "colProjectSoftCostCalcBasisSubcontract"
        colProjectSoftCostCalcBasisSubcontract.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostCalcBasisSubcontract.Visible = True
        colProjectSoftCostCalcBasisSubcontract.VisibleIndex = 13
        colProjectSoftCostCalcBasisSubcontract.Width = 65
        ' 
        ' colProjectSoftCostCalcBasisOther
        ' 
        colProjectSoftCostCalcBasisOther.Caption = "Other"
        colProjectSoftCostCalcBasisOther.FieldName = "ProjectSoftCostCalcBasisOther"
        colProjectSoftCostCalcBasisOther.MinWidth = 15
        colProjectSoftCostCalcBasisOther.Name = "colProjectSoftCostCalcBasisOther"
        colProjectSoftCostCalcBasisOther.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostCalcBasisOther.Visible = True
        colProjectSoftCostCalcBasisOther.VisibleIndex = 15
        colProjectSoftCostCalcBasisOther.Width = 65
        ' 
        ' colProjectSoftCostCalcType
        ' 
        colProjectSoftCostCalcType.Caption = "Calc type"
        colProjectSoftCostCalcType.FieldName = "ProjectSoftCostCalcType"
        colProjectSoftCostCalcType.MinWidth = 15
        colProjectSoftCostCalcType.Name = "colProjectSoftCostCalcType"
        colProjectSoftCostCalcType.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostCalcType.Visible = True
        colProjectSoftCostCalcType.VisibleIndex = 2
        colProjectSoftCostCalcType.Width = 92
        ' 
        ' colProjectSoftCostCalcItem
        ' 
        colProjectSoftCostCalcItem.Caption = "Allocated"
        colProjectSoftCostCalcItem.FieldName = "ProjectSoftCostCalcItem"
        colProjectSoftCostCalcItem.MinWidth = 15
        colProjectSoftCostCalcItem.Name = "colProjectSoftCostCalcItem"
        colProjectSoftCostCalcItem.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostCalcItem.Visible = True
        colProjectSoftCostCalcItem.VisibleIndex = 6
        colProjectSoftCostCalcItem.Width = 135
        ' 
        ' colProjectSoftCostNotes
        ' 
        colProjectSoftCostNotes.Caption = "Notes"
        colProjectSoftCostNotes.FieldName = "ProjectSoftCostNotes"
        colProjectSoftCostNotes.MinWidth = 121
        colProjectSoftCostNotes.Name = "colProjectSoftCostNotes"
        colProjectSoftCostNotes.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        colProjectSoftCostNotes.Visible = True
        colProjectSoftCostNotes.VisibleIndex = 17
        colProjectSoftCostNotes.Width = 342
        ' 
        ' colProjectId
        ' 
        colProjectId.Caption = "Project"
        colProjectId.FieldName = "ProjectId"
        colProjectId.MinWidth = 16
        colProjectId.Name = "colProjectId"
        colProjectId.OptionsColumn.AllowEdit = False
        colProjectId.Width = 45
        ' 
        ' colProjectSoftCostAmount
        ' 
        colProjectSoftCostAmount.Caption = "Amount"
        colProjectSoftCostAmount.DisplayFormat.FormatString = "c2"
        colProjectSoftCostAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colProjectSoftCostAmount.FieldName = "ProjectSoftCostAmount"
        colProjectSoftCostAmount.MinWidth = 16
        colProjectSoftCostAmount.Name = "colProjectSoftCostAmount"
        colProjectSoftCostAmount.OptionsColumn.ReadOnly = True
        colProjectSoftCostAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ProjectSoftCostAmount", "{0:c2}")})
        colProjectSoftCostAmount.Visible = True
        colProjectSoftCostAmount.VisibleIndex = 5
        colProjectSoftCostAmount.Width = 139
        ' 
        ' colProjectSoftCostAmountAllocated
        ' 
        colProjectSoftCostAmountAllocated.Caption = "Amount Allocated"
        colProjectSoftCostAmountAllocated.DisplayFormat.FormatString = "c2"
        colProjectSoftCostAmountAllocated.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colProjectSoftCostAmountAllocated.FieldName = "ProjectSoftCostAmountAllocated"
        colProjectSoftCostAmountAllocated.Name = "colProjectSoftCostAmountAllocated"
        colProjectSoftCostAmountAllocated.OptionsColumn.ReadOnly = True
        colProjectSoftCostAmountAllocated.Width = 123
        ' 
        ' colProjectSoftCostBasisAmount
        ' 
        colProjectSoftCostBasisAmount.Caption = "Basis Amount"
        colProjectSoftCostBasisAmount.DisplayFormat.FormatString = "c2"
        colProjectSoftCostBasisAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colProjectSoftCostBasisAmount.FieldName = "ProjectSoftCostBasisAmount"
        colProjectSoftCostBasisAmount.Name = "colProjectSoftCostBasisAmount"
        colProjectSoftCostBasisAmount.OptionsColumn.ReadOnly = True
        colProjectSoftCostBasisAmount.Visible = True
        colProjectSoftCostBasisAmount.VisibleIndex = 4
        colProjectSoftCostBasisAmount.Width = 176
        ' 
        ' colPrjSoftCostLab
        ' 
        colPrjSoftCostLab.Caption = "Labor Soft Cost"
        colPrjSoftCostLab.DisplayFormat.FormatString = "c2"
        colPrjSoftCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjSoftCostLab.FieldName = "SoftCostLab"
        colPrjSoftCostLab.Name = "colPrjSoftCostLab"
        colPrjSoftCostLab.OptionsColumn.ReadOnly = True
        colPrjSoftCostLab.Visible = True
        colPrjSoftCostLab.VisibleIndex = 8
        colPrjSoftCostLab.Width = 125
        ' 
        ' colPrjSoftCostEqp
        ' 
        colPrjSoftCostEqp.Caption = "Equip Soft Cost"
        colPrjSoftCostEqp.DisplayFormat.FormatString = "c2"
        colPrjSoftCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjSoftCostEqp.FieldName = "SoftCostEqp"
        colPrjSoftCostEqp.Name = "colPrjSoftCostEqp"
        colPrjSoftCostEqp.OptionsColumn.ReadOnly = True
        colPrjSoftCostEqp.Visible = True
        colPrjSoftCostEqp.VisibleIndex = 10
        colPrjSoftCostEqp.Width = 125
        ' 
        ' colPrjSoftCostMat
        ' 
        colPrjSoftCostMat.Caption = "Material Soft Cost"
        colPrjSoftCostMat.DisplayFormat.FormatString = "c2"
        colPrjSoftCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjSoftCostMat.FieldName = "SoftCostMat"
        colPrjSoftCostMat.Name = "colPrjSoftCostMat"
        colPrjSoftCostMat.OptionsColumn.ReadOnly = True
        colPrjSoftCostMat.Visible = True
        colPrjSoftCostMat.VisibleIndex = 12
        colPrjSoftCostMat.Width = 125
        ' 
        ' colPrjSoftCostSub
        ' 
        colPrjSoftCostSub.Caption = "Sub Soft Cost"
        colPrjSoftCostSub.DisplayFormat.FormatString = "c2"
        colPrjSoftCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjSoftCostSub.FieldName = "SoftCostSub"
        colPrjSoftCostSub.Name = "colPrjSoftCostSub"
        colPrjSoftCostSub.OptionsColumn.ReadOnly = True
        colPrjSoftCostSub.Visible = True
        colPrjSoftCostSub.VisibleIndex = 14
        colPrjSoftCostSub.Width = 125
        ' 
        ' colPrjSoftCostOth
        ' 
        colPrjSoftCostOth.Caption = "Other Soft Cost"
        colPrjSoftCostOth.DisplayFormat.FormatString = "c2"
        colPrjSoftCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colPrjSoftCostOth.FieldName = "SoftCostOth"
        colPrjSoftCostOth.Name = "colPrjSoftCostOth"
        colPrjSoftCostOth.OptionsColumn.ReadOnly = True
        colPrjSoftCostOth.Visible = True
        colPrjSoftCostOth.VisibleIndex = 16
        colPrjSoftCostOth.Width = 125
        ' 
        ' xucSoftCosts
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        Controls.Add(grcProjectSoftCost)
        Margin = New Padding(2, 3, 2, 3)
        Name = "xucSoftCosts"
        Size = New Size(955, 615)
        CType(dgvProjectSoftCostItems, ComponentModel.ISupportInitialize).EndInit()
        CType(grcProjectSoftCost, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvProjectSoftCost, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)

    End Sub

    Friend WithEvents grcProjectSoftCost As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProjectSoftCost As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colProjectId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvProjectSoftCostItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPayItemId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectAddItemAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcBasisLabor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcBasisEquip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcBasisMaterial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcBasisSubcontract As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcBasisOther As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostCalcItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostAmountAllocated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectSoftCostBasisAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjSoftCostLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjSoftCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjSoftCostMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjSoftCostSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjSoftCostOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCostLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCostMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCostSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCostOth As DevExpress.XtraGrid.Columns.GridColumn

End Class
