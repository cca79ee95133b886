<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSageDbItems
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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.rpgSageItems = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrSageItems = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcItems = New DevExpress.XtraGrid.GridControl()
        Me.dgvItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhaseCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTakeoffUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFormula = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWastePercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoryCodes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBomClass = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBomPosition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBomDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriceUpdateCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWbs40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupPhase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCombinedJcCostCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabPriceLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatPriceLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpPriceLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabUseWaste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabOrderUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabConversionFactor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabMultDiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabRoundDirection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabRoundUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabPriceChangedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabSubcategoryId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabIsTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabJcCostCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabJcCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabUnitsToJc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatUseWaste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatOrderUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatConversionFactor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatMultDiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatRoundDirection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatRoundUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatPriceChangedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatSubcategoryId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatIsTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatJcCostCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatJcCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMatUnitsToJc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubUseWaste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubOrderUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubConversionFactor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMultDiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubRoundDirection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubRoundUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubPriceChangedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubSubcategoryId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubIsTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubJcCostCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubJcCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubUnitsToJc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpUseWaste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpOrderUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpConversionFactor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpMultDiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpRoundDirection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpRoundUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpPriceChangedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpSubcategoryId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpIsTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpJcCostCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpJcCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEqpUnitsToJc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthUseWaste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthOrderUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthConversionFactor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthMultDiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthRoundDirection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthRoundUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthPriceChangedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthSubcategoryId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthIsTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthJcCostCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthJcCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOthUnitsToJc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCrewId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLinkedUri = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGlobalRowIdentifier = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'RibbonControl
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgSageItems})
        Me.RibbonControl.Size = New System.Drawing.Size(1088, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        'rpgSageItems
        Me.rpgSageItems.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrSageItems})
        Me.rpgSageItems.Name = "rpgSageItems"
        Me.rpgSageItems.Text = "Home"
        'pgrSageItems
        Me.pgrSageItems.Name = "pgrSageItems"
        Me.pgrSageItems.Text = "Sage Items"
        'RibbonStatusBar
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 557)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1088, 39)
        'grcItems
        Me.grcItems.DataMember = "Item"
        Me.grcItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcItems.Location = New System.Drawing.Point(0, 209)
        Me.grcItems.MainView = Me.dgvItems
        Me.grcItems.MenuManager = Me.RibbonControl
        Me.grcItems.Name = "grcItems"
        Me.grcItems.Size = New System.Drawing.Size(1088, 348)
        Me.grcItems.TabIndex = 2
        Me.grcItems.UseEmbeddedNavigator = True
        Me.grcItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvItems})
        'dgvItems
        Me.dgvItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemId, Me.colPhaseCode, Me.colItemCode, Me.colDescription, Me.colTakeoffUnitName, Me.colFormula, Me.colWastePercent, Me.colCategoryCodes, Me.colBomClass, Me.colBomPosition, Me.colBomDescription, Me.colPriceUpdateCode, Me.colWbs01, Me.colWbs02, Me.colWbs03, Me.colWbs04, Me.colWbs05, Me.colWbs06, Me.colWbs07, Me.colWbs08, Me.colWbs09, Me.colWbs10, Me.colWbs11, Me.colWbs12, Me.colWbs13, Me.colWbs14, Me.colWbs15, Me.colWbs16, Me.colWbs17, Me.colWbs18, Me.colWbs19, Me.colWbs20, Me.colWbs21, Me.colWbs22, Me.colWbs23, Me.colWbs24, Me.colWbs25, Me.colWbs26, Me.colWbs27, Me.colWbs28, Me.colWbs29, Me.colWbs30, Me.colWbs31, Me.colWbs32, Me.colWbs33, Me.colWbs34, Me.colWbs35, Me.colWbs36, Me.colWbs37, Me.colWbs38, Me.colWbs39, Me.colWbs40, Me.colGroupPhase, Me.colCombinedJcCostCode, Me.colNote, Me.colLabPriceLink, Me.colMatPriceLink, Me.colEqpPriceLink, Me.colLabUseWaste, Me.colLabOrderUnitName, Me.colLabConversionFactor, Me.colLabMultDiv, Me.colLabRoundDirection, Me.colLabRoundUnit, Me.colLabPrice, Me.colLabPriceChangedDate, Me.colLabSubcategoryId, Me.colLabIsTaxable, Me.colLabJcCostCode, Me.colLabJcCategory, Me.colLabUnitsToJc, Me.colMatUseWaste, Me.colMatOrderUnitName, Me.colMatConversionFactor, Me.colMatMultDiv, Me.colMatRoundDirection, Me.colMatRoundUnit, Me.colMatPrice, Me.colMatPriceChangedDate, Me.colMatSubcategoryId, Me.colMatIsTaxable, Me.colMatJcCostCode, Me.colMatJcCategory, Me.colMatUnitsToJc, Me.colSubUseWaste, Me.colSubOrderUnitName, Me.colSubConversionFactor, Me.colSubMultDiv, Me.colSubRoundDirection, Me.colSubRoundUnit, Me.colSubPrice, Me.colSubPriceChangedDate, Me.colSubSubcategoryId, Me.colSubIsTaxable, Me.colSubJcCostCode, Me.colSubJcCategory, Me.colSubUnitsToJc, Me.colEqpUseWaste, Me.colEqpOrderUnitName, Me.colEqpConversionFactor, Me.colEqpMultDiv, Me.colEqpRoundDirection, Me.colEqpRoundUnit, Me.colEqpPrice, Me.colEqpPriceChangedDate, Me.colEqpSubcategoryId, Me.colEqpIsTaxable, Me.colEqpJcCostCode, Me.colEqpJcCategory, Me.colEqpUnitsToJc, Me.colOthUseWaste, Me.colOthOrderUnitName, Me.colOthConversionFactor, Me.colOthMultDiv, Me.colOthRoundDirection, Me.colOthRoundUnit, Me.colOthPrice, Me.colOthPriceChangedDate, Me.colOthSubcategoryId, Me.colOthIsTaxable, Me.colOthJcCostCode, Me.colOthJcCategory, Me.colOthUnitsToJc, Me.colCrewId, Me.colLinkedUri, Me.colGlobalRowIdentifier})
        Me.dgvItems.GridControl = Me.grcItems
        Me.dgvItems.Name = "dgvItems"
        Me.dgvItems.OptionsView.ColumnAutoWidth = False
        Me.dgvItems.OptionsView.ShowAutoFilterRow = True
        'colItemId
        Me.colItemId.FieldName = "ItemId"
        Me.colItemId.Name = "colItemId"
        Me.colItemId.Visible = True
        Me.colItemId.VisibleIndex = 0
        'colPhaseCode
        Me.colPhaseCode.FieldName = "PhaseCode"
        Me.colPhaseCode.Name = "colPhaseCode"
        Me.colPhaseCode.Visible = True
        Me.colPhaseCode.VisibleIndex = 1
        Me.colPhaseCode.Width = 126
        'colItemCode
        Me.colItemCode.FieldName = "ItemCode"
        Me.colItemCode.Name = "colItemCode"
        Me.colItemCode.Visible = True
        Me.colItemCode.VisibleIndex = 2
        Me.colItemCode.Width = 82
        'colDescription
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 3
        Me.colDescription.Width = 380
        'colTakeoffUnitName
        Me.colTakeoffUnitName.FieldName = "TakeoffUnitName"
        Me.colTakeoffUnitName.Name = "colTakeoffUnitName"
        Me.colTakeoffUnitName.Visible = True
        Me.colTakeoffUnitName.VisibleIndex = 4
        Me.colTakeoffUnitName.Width = 137
        'colFormula
        Me.colFormula.FieldName = "Formula"
        Me.colFormula.Name = "colFormula"
        'colWastePercent
        Me.colWastePercent.FieldName = "WastePercent"
        Me.colWastePercent.Name = "colWastePercent"
        'colCategoryCodes
        Me.colCategoryCodes.FieldName = "CategoryCodes"
        Me.colCategoryCodes.Name = "colCategoryCodes"
        Me.colCategoryCodes.Visible = True
        Me.colCategoryCodes.VisibleIndex = 5
        Me.colCategoryCodes.Width = 158
        'colBomClass
        Me.colBomClass.FieldName = "BomClass"
        Me.colBomClass.Name = "colBomClass"
        'colBomPosition
        Me.colBomPosition.FieldName = "BomPosition"
        Me.colBomPosition.Name = "colBomPosition"
        'colBomDescription
        Me.colBomDescription.FieldName = "BomDescription"
        Me.colBomDescription.Name = "colBomDescription"
        'colPriceUpdateCode
        Me.colPriceUpdateCode.FieldName = "PriceUpdateCode"
        Me.colPriceUpdateCode.Name = "colPriceUpdateCode"
        'colWbs01
        Me.colWbs01.FieldName = "Wbs01"
        Me.colWbs01.Name = "colWbs01"
        'colWbs02
        Me.colWbs02.FieldName = "Wbs02"
        Me.colWbs02.Name = "colWbs02"
        'colWbs03
        Me.colWbs03.FieldName = "Wbs03"
        Me.colWbs03.Name = "colWbs03"
        'colWbs04
        Me.colWbs04.FieldName = "Wbs04"
        Me.colWbs04.Name = "colWbs04"
        'colWbs05
        Me.colWbs05.FieldName = "Wbs05"
        Me.colWbs05.Name = "colWbs05"
        'colWbs06
        Me.colWbs06.FieldName = "Wbs06"
        Me.colWbs06.Name = "colWbs06"
        'colWbs07
        Me.colWbs07.FieldName = "Wbs07"
        Me.colWbs07.Name = "colWbs07"
        'colWbs08
        Me.colWbs08.FieldName = "Wbs08"
        Me.colWbs08.Name = "colWbs08"
        'colWbs09
        Me.colWbs09.FieldName = "Wbs09"
        Me.colWbs09.Name = "colWbs09"
        'colWbs10
        Me.colWbs10.FieldName = "Wbs10"
        Me.colWbs10.Name = "colWbs10"
        'colWbs11
        Me.colWbs11.FieldName = "Wbs11"
        Me.colWbs11.Name = "colWbs11"
        'colWbs12
        Me.colWbs12.FieldName = "Wbs12"
        Me.colWbs12.Name = "colWbs12"
        'colWbs13
        Me.colWbs13.FieldName = "Wbs13"
        Me.colWbs13.Name = "colWbs13"
        'colWbs14
        Me.colWbs14.FieldName = "Wbs14"
        Me.colWbs14.Name = "colWbs14"
        'colWbs15
        Me.colWbs15.FieldName = "Wbs15"
        Me.colWbs15.Name = "colWbs15"
        'colWbs16
        Me.colWbs16.FieldName = "Wbs16"
        Me.colWbs16.Name = "colWbs16"
        'colWbs17
        Me.colWbs17.FieldName = "Wbs17"
        Me.colWbs17.Name = "colWbs17"
        'colWbs18
        Me.colWbs18.FieldName = "Wbs18"
        Me.colWbs18.Name = "colWbs18"
        'colWbs19
        Me.colWbs19.FieldName = "Wbs19"
        Me.colWbs19.Name = "colWbs19"
        'colWbs20
        Me.colWbs20.FieldName = "Wbs20"
        Me.colWbs20.Name = "colWbs20"
        'colWbs21
        Me.colWbs21.FieldName = "Wbs21"
        Me.colWbs21.Name = "colWbs21"
        'colWbs22
        Me.colWbs22.FieldName = "Wbs22"
        Me.colWbs22.Name = "colWbs22"
        'colWbs23
        Me.colWbs23.FieldName = "Wbs23"
        Me.colWbs23.Name = "colWbs23"
        'colWbs24
        Me.colWbs24.FieldName = "Wbs24"
        Me.colWbs24.Name = "colWbs24"
        'colWbs25
        Me.colWbs25.FieldName = "Wbs25"
        Me.colWbs25.Name = "colWbs25"
        'colWbs26
        Me.colWbs26.FieldName = "Wbs26"
        Me.colWbs26.Name = "colWbs26"
        'colWbs27
        Me.colWbs27.FieldName = "Wbs27"
        Me.colWbs27.Name = "colWbs27"
        'colWbs28
        Me.colWbs28.FieldName = "Wbs28"
        Me.colWbs28.Name = "colWbs28"
        'colWbs29
        Me.colWbs29.FieldName = "Wbs29"
        Me.colWbs29.Name = "colWbs29"
        'colWbs30
        Me.colWbs30.FieldName = "Wbs30"
        Me.colWbs30.Name = "colWbs30"
        'colWbs31
        Me.colWbs31.FieldName = "Wbs31"
        Me.colWbs31.Name = "colWbs31"
        'colWbs32
        Me.colWbs32.FieldName = "Wbs32"
        Me.colWbs32.Name = "colWbs32"
        'colWbs33
        Me.colWbs33.FieldName = "Wbs33"
        Me.colWbs33.Name = "colWbs33"
        'colWbs34
        Me.colWbs34.FieldName = "Wbs34"
        Me.colWbs34.Name = "colWbs34"
        'colWbs35
        Me.colWbs35.FieldName = "Wbs35"
        Me.colWbs35.Name = "colWbs35"
        'colWbs36
        Me.colWbs36.FieldName = "Wbs36"
        Me.colWbs36.Name = "colWbs36"
        'colWbs37
        Me.colWbs37.FieldName = "Wbs37"
        Me.colWbs37.Name = "colWbs37"
        'colWbs38
        Me.colWbs38.FieldName = "Wbs38"
        Me.colWbs38.Name = "colWbs38"
        'colWbs39
        Me.colWbs39.FieldName = "Wbs39"
        Me.colWbs39.Name = "colWbs39"
        'colWbs40
        Me.colWbs40.FieldName = "Wbs40"
        Me.colWbs40.Name = "colWbs40"
        'colGroupPhase
        Me.colGroupPhase.FieldName = "GroupPhase"
        Me.colGroupPhase.Name = "colGroupPhase"
        'colCombinedJcCostCode
        Me.colCombinedJcCostCode.FieldName = "CombinedJcCostCode"
        Me.colCombinedJcCostCode.Name = "colCombinedJcCostCode"
        'colNote
        Me.colNote.FieldName = "Note"
        Me.colNote.Name = "colNote"
        'colLabPriceLink
        Me.colLabPriceLink.FieldName = "LabPriceLink"
        Me.colLabPriceLink.Name = "colLabPriceLink"
        'colMatPriceLink
        Me.colMatPriceLink.FieldName = "MatPriceLink"
        Me.colMatPriceLink.Name = "colMatPriceLink"
        'colEqpPriceLink
        Me.colEqpPriceLink.FieldName = "EqpPriceLink"
        Me.colEqpPriceLink.Name = "colEqpPriceLink"
        'colLabUseWaste
        Me.colLabUseWaste.FieldName = "LabUseWaste"
        Me.colLabUseWaste.Name = "colLabUseWaste"
        'colLabOrderUnitName
        Me.colLabOrderUnitName.FieldName = "LabOrderUnitName"
        Me.colLabOrderUnitName.Name = "colLabOrderUnitName"
        'colLabConversionFactor
        Me.colLabConversionFactor.FieldName = "LabConversionFactor"
        Me.colLabConversionFactor.Name = "colLabConversionFactor"
        'colLabMultDiv
        Me.colLabMultDiv.FieldName = "LabMultDiv"
        Me.colLabMultDiv.Name = "colLabMultDiv"
        'colLabRoundDirection
        Me.colLabRoundDirection.FieldName = "LabRoundDirection"
        Me.colLabRoundDirection.Name = "colLabRoundDirection"
        'colLabRoundUnit
        Me.colLabRoundUnit.FieldName = "LabRoundUnit"
        Me.colLabRoundUnit.Name = "colLabRoundUnit"
        'colLabPrice
        Me.colLabPrice.FieldName = "LabPrice"
        Me.colLabPrice.Name = "colLabPrice"
        'colLabPriceChangedDate
        Me.colLabPriceChangedDate.FieldName = "LabPriceChangedDate"
        Me.colLabPriceChangedDate.Name = "colLabPriceChangedDate"
        'colLabSubcategoryId
        Me.colLabSubcategoryId.FieldName = "LabSubcategoryId"
        Me.colLabSubcategoryId.Name = "colLabSubcategoryId"
        'colLabIsTaxable
        Me.colLabIsTaxable.FieldName = "LabIsTaxable"
        Me.colLabIsTaxable.Name = "colLabIsTaxable"
        'colLabJcCostCode
        Me.colLabJcCostCode.FieldName = "LabJcCostCode"
        Me.colLabJcCostCode.Name = "colLabJcCostCode"
        'colLabJcCategory
        Me.colLabJcCategory.FieldName = "LabJcCategory"
        Me.colLabJcCategory.Name = "colLabJcCategory"
        'colLabUnitsToJc
        Me.colLabUnitsToJc.FieldName = "LabUnitsToJc"
        Me.colLabUnitsToJc.Name = "colLabUnitsToJc"
        'colMatUseWaste
        Me.colMatUseWaste.FieldName = "MatUseWaste"
        Me.colMatUseWaste.Name = "colMatUseWaste"
        'colMatOrderUnitName
        Me.colMatOrderUnitName.FieldName = "MatOrderUnitName"
        Me.colMatOrderUnitName.Name = "colMatOrderUnitName"
        'colMatConversionFactor
        Me.colMatConversionFactor.FieldName = "MatConversionFactor"
        Me.colMatConversionFactor.Name = "colMatConversionFactor"
        'colMatMultDiv
        Me.colMatMultDiv.FieldName = "MatMultDiv"
        Me.colMatMultDiv.Name = "colMatMultDiv"
        'colMatRoundDirection
        Me.colMatRoundDirection.FieldName = "MatRoundDirection"
        Me.colMatRoundDirection.Name = "colMatRoundDirection"
        'colMatRoundUnit
        Me.colMatRoundUnit.FieldName = "MatRoundUnit"
        Me.colMatRoundUnit.Name = "colMatRoundUnit"
        'colMatPrice
        Me.colMatPrice.FieldName = "MatPrice"
        Me.colMatPrice.Name = "colMatPrice"
        'colMatPriceChangedDate
        Me.colMatPriceChangedDate.FieldName = "MatPriceChangedDate"
        Me.colMatPriceChangedDate.Name = "colMatPriceChangedDate"
        'colMatSubcategoryId
        Me.colMatSubcategoryId.FieldName = "MatSubcategoryId"
        Me.colMatSubcategoryId.Name = "colMatSubcategoryId"
        'colMatIsTaxable
        Me.colMatIsTaxable.FieldName = "MatIsTaxable"
        Me.colMatIsTaxable.Name = "colMatIsTaxable"
        'colMatJcCostCode
        Me.colMatJcCostCode.FieldName = "MatJcCostCode"
        Me.colMatJcCostCode.Name = "colMatJcCostCode"
        'colMatJcCategory
        Me.colMatJcCategory.FieldName = "MatJcCategory"
        Me.colMatJcCategory.Name = "colMatJcCategory"
        'colMatUnitsToJc
        Me.colMatUnitsToJc.FieldName = "MatUnitsToJc"
        Me.colMatUnitsToJc.Name = "colMatUnitsToJc"
        'colSubUseWaste
        Me.colSubUseWaste.FieldName = "SubUseWaste"
        Me.colSubUseWaste.Name = "colSubUseWaste"
        'colSubOrderUnitName
        Me.colSubOrderUnitName.FieldName = "SubOrderUnitName"
        Me.colSubOrderUnitName.Name = "colSubOrderUnitName"
        'colSubConversionFactor
        Me.colSubConversionFactor.FieldName = "SubConversionFactor"
        Me.colSubConversionFactor.Name = "colSubConversionFactor"
        'colSubMultDiv
        Me.colSubMultDiv.FieldName = "SubMultDiv"
        Me.colSubMultDiv.Name = "colSubMultDiv"
        'colSubRoundDirection
        Me.colSubRoundDirection.FieldName = "SubRoundDirection"
        Me.colSubRoundDirection.Name = "colSubRoundDirection"
        'colSubRoundUnit
        Me.colSubRoundUnit.FieldName = "SubRoundUnit"
        Me.colSubRoundUnit.Name = "colSubRoundUnit"
        'colSubPrice
        Me.colSubPrice.FieldName = "SubPrice"
        Me.colSubPrice.Name = "colSubPrice"
        'colSubPriceChangedDate
        Me.colSubPriceChangedDate.FieldName = "SubPriceChangedDate"
        Me.colSubPriceChangedDate.Name = "colSubPriceChangedDate"
        'colSubSubcategoryId
        Me.colSubSubcategoryId.FieldName = "SubSubcategoryId"
        Me.colSubSubcategoryId.Name = "colSubSubcategoryId"
        'colSubIsTaxable
        Me.colSubIsTaxable.FieldName = "SubIsTaxable"
        Me.colSubIsTaxable.Name = "colSubIsTaxable"
        'colSubJcCostCode
        Me.colSubJcCostCode.FieldName = "SubJcCostCode"
        Me.colSubJcCostCode.Name = "colSubJcCostCode"
        'colSubJcCategory
        Me.colSubJcCategory.FieldName = "SubJcCategory"
        Me.colSubJcCategory.Name = "colSubJcCategory"
        'colSubUnitsToJc
        Me.colSubUnitsToJc.FieldName = "SubUnitsToJc"
        Me.colSubUnitsToJc.Name = "colSubUnitsToJc"
        'colEqpUseWaste
        Me.colEqpUseWaste.FieldName = "EqpUseWaste"
        Me.colEqpUseWaste.Name = "colEqpUseWaste"
        'colEqpOrderUnitName
        Me.colEqpOrderUnitName.FieldName = "EqpOrderUnitName"
        Me.colEqpOrderUnitName.Name = "colEqpOrderUnitName"
        'colEqpConversionFactor
        Me.colEqpConversionFactor.FieldName = "EqpConversionFactor"
        Me.colEqpConversionFactor.Name = "colEqpConversionFactor"
        'colEqpMultDiv
        Me.colEqpMultDiv.FieldName = "EqpMultDiv"
        Me.colEqpMultDiv.Name = "colEqpMultDiv"
        'colEqpRoundDirection
        Me.colEqpRoundDirection.FieldName = "EqpRoundDirection"
        Me.colEqpRoundDirection.Name = "colEqpRoundDirection"
        'colEqpRoundUnit
        Me.colEqpRoundUnit.FieldName = "EqpRoundUnit"
        Me.colEqpRoundUnit.Name = "colEqpRoundUnit"
        'colEqpPrice
        Me.colEqpPrice.FieldName = "EqpPrice"
        Me.colEqpPrice.Name = "colEqpPrice"
        'colEqpPriceChangedDate
        Me.colEqpPriceChangedDate.FieldName = "EqpPriceChangedDate"
        Me.colEqpPriceChangedDate.Name = "colEqpPriceChangedDate"
        'colEqpSubcategoryId
        Me.colEqpSubcategoryId.FieldName = "EqpSubcategoryId"
        Me.colEqpSubcategoryId.Name = "colEqpSubcategoryId"
        'colEqpIsTaxable
        Me.colEqpIsTaxable.FieldName = "EqpIsTaxable"
        Me.colEqpIsTaxable.Name = "colEqpIsTaxable"
        'colEqpJcCostCode
        Me.colEqpJcCostCode.FieldName = "EqpJcCostCode"
        Me.colEqpJcCostCode.Name = "colEqpJcCostCode"
        'colEqpJcCategory
        Me.colEqpJcCategory.FieldName = "EqpJcCategory"
        Me.colEqpJcCategory.Name = "colEqpJcCategory"
        'colEqpUnitsToJc
        Me.colEqpUnitsToJc.FieldName = "EqpUnitsToJc"
        Me.colEqpUnitsToJc.Name = "colEqpUnitsToJc"
        'colOthUseWaste
        Me.colOthUseWaste.FieldName = "OthUseWaste"
        Me.colOthUseWaste.Name = "colOthUseWaste"
        'colOthOrderUnitName
        Me.colOthOrderUnitName.FieldName = "OthOrderUnitName"
        Me.colOthOrderUnitName.Name = "colOthOrderUnitName"
        'colOthConversionFactor
        Me.colOthConversionFactor.FieldName = "OthConversionFactor"
        Me.colOthConversionFactor.Name = "colOthConversionFactor"
        'colOthMultDiv
        Me.colOthMultDiv.FieldName = "OthMultDiv"
        Me.colOthMultDiv.Name = "colOthMultDiv"
        'colOthRoundDirection
        Me.colOthRoundDirection.FieldName = "OthRoundDirection"
        Me.colOthRoundDirection.Name = "colOthRoundDirection"
        'colOthRoundUnit
        Me.colOthRoundUnit.FieldName = "OthRoundUnit"
        Me.colOthRoundUnit.Name = "colOthRoundUnit"
        'colOthPrice
        Me.colOthPrice.FieldName = "OthPrice"
        Me.colOthPrice.Name = "colOthPrice"
        'colOthPriceChangedDate
        Me.colOthPriceChangedDate.FieldName = "OthPriceChangedDate"
        Me.colOthPriceChangedDate.Name = "colOthPriceChangedDate"
        'colOthSubcategoryId
        Me.colOthSubcategoryId.FieldName = "OthSubcategoryId"
        Me.colOthSubcategoryId.Name = "colOthSubcategoryId"
        'colOthIsTaxable
        Me.colOthIsTaxable.FieldName = "OthIsTaxable"
        Me.colOthIsTaxable.Name = "colOthIsTaxable"
        'colOthJcCostCode
        Me.colOthJcCostCode.FieldName = "OthJcCostCode"
        Me.colOthJcCostCode.Name = "colOthJcCostCode"
        'colOthJcCategory
        Me.colOthJcCategory.FieldName = "OthJcCategory"
        Me.colOthJcCategory.Name = "colOthJcCategory"
        'colOthUnitsToJc
        Me.colOthUnitsToJc.FieldName = "OthUnitsToJc"
        Me.colOthUnitsToJc.Name = "colOthUnitsToJc"
        'colCrewId
        Me.colCrewId.FieldName = "CrewId"
        Me.colCrewId.Name = "colCrewId"
        'colLinkedUri
        Me.colLinkedUri.FieldName = "LinkedUri"
        Me.colLinkedUri.Name = "colLinkedUri"
        'colGlobalRowIdentifier
        Me.colGlobalRowIdentifier.FieldName = "GlobalRowIdentifier"
        Me.colGlobalRowIdentifier.Name = "colGlobalRowIdentifier"
        'frmSageDbItems
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1088, 596)
        Me.Controls.Add(Me.grcItems)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = Global.Prirolio.My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmSageDbItems"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmSageDbItems"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgSageItems As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrSageItems As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colItemId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhaseCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTakeoffUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormula As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWastePercent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoryCodes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBomClass As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBomPosition As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBomDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriceUpdateCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWbs40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupPhase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCombinedJcCostCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabPriceLink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatPriceLink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpPriceLink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabUseWaste As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabOrderUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabConversionFactor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabMultDiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabRoundDirection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabRoundUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabPriceChangedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabSubcategoryId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabIsTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabJcCostCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabJcCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabUnitsToJc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatUseWaste As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatOrderUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatConversionFactor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatMultDiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatRoundDirection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatRoundUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatPriceChangedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatSubcategoryId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatIsTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatJcCostCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatJcCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMatUnitsToJc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubUseWaste As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubOrderUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubConversionFactor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMultDiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubRoundDirection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubRoundUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubPriceChangedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubSubcategoryId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubIsTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubJcCostCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubJcCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubUnitsToJc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpUseWaste As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpOrderUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpConversionFactor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpMultDiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpRoundDirection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpRoundUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpPriceChangedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpSubcategoryId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpIsTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpJcCostCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpJcCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEqpUnitsToJc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthUseWaste As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthOrderUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthConversionFactor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthMultDiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthRoundDirection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthRoundUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthPriceChangedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthSubcategoryId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthIsTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthJcCostCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthJcCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOthUnitsToJc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCrewId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLinkedUri As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGlobalRowIdentifier As DevExpress.XtraGrid.Columns.GridColumn
End Class
