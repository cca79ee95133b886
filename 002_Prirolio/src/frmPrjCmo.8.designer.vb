Partial Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure Is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do Not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim GridLevelNode37 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode38 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode39 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode40 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode41 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()

        colRfqMaCnId_CmoRes.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colRfqMaCnId_CmoRes.Caption = "Vendor"
        colRfqMaCnId_CmoRes.FieldName = "RfqMaCnId"
        colRfqMaCnId_CmoRes.Name = "colRfqMaCnId_CmoRes"
        colRfqMaCnId_CmoRes.Width = 232
        '
        'colCmoResMaId
        '
        colCmoResMaId.AppearanceHeader.Options.UseTextOptions = True
        colCmoResMaId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResMaId.Caption = "Resource Id"
        colCmoResMaId.FieldName = "CmoResMaId"
        colCmoResMaId.MinWidth = 22
        colCmoResMaId.Name = "colCmoResMaId"
        colCmoResMaId.OptionsColumn.AllowEdit = False
        colCmoResMaId.Width = 87
        '
        'colCmoResLiId
        '
        colCmoResLiId.AppearanceHeader.Options.UseTextOptions = True
        colCmoResLiId.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResLiId.Caption = "Description"
        colCmoResLiId.FieldName = "CmoResLiId"
        colCmoResLiId.MinWidth = 22
        colCmoResLiId.Name = "colCmoResLiId"
        colCmoResLiId.Tag = "1"
        colCmoResLiId.Visible = True
        colCmoResLiId.VisibleIndex = 1
        colCmoResLiId.Width = 351
        '
        'colCmoCosMaId_Res
        '
        colCmoCosMaId_Res.AppearanceHeader.Options.UseTextOptions = True
        colCmoCosMaId_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoCosMaId_Res.Caption = "Work Task Id"
        colCmoCosMaId_Res.FieldName = "CmoCosMaId"
        colCmoCosMaId_Res.MinWidth = 22
        colCmoCosMaId_Res.Name = "colCmoCosMaId_Res"
        colCmoCosMaId_Res.OptionsColumn.AllowEdit = False
        colCmoCosMaId_Res.Width = 87
        '
        'colCmoResMaCosLib
        '
        colCmoResMaCosLib.AppearanceHeader.Options.UseTextOptions = True
        colCmoResMaCosLib.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResMaCosLib.Caption = "Work Task Library"
        colCmoResMaCosLib.FieldName = "CmoResMaCosLib"
        colCmoResMaCosLib.MinWidth = 22
        colCmoResMaCosLib.Name = "colCmoResMaCosLib"
        colCmoResMaCosLib.OptionsColumn.AllowEdit = False
        colCmoResMaCosLib.Width = 87
        '
        'colPrjMaId_Res
        '
        colPrjMaId_Res.AppearanceHeader.Options.UseTextOptions = True
        colPrjMaId_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colPrjMaId_Res.Caption = "Project"
        colPrjMaId_Res.FieldName = "PrjMaId"
        colPrjMaId_Res.MinWidth = 22
        colPrjMaId_Res.Name = "colPrjMaId_Res"
        colPrjMaId_Res.OptionsColumn.AllowEdit = False
        colPrjMaId_Res.Width = 87
        '
        'colCorMaId_Res
        '
        colCorMaId_Res.AppearanceHeader.Options.UseTextOptions = True
        colCorMaId_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCorMaId_Res.Caption = "Change Order"
        colCorMaId_Res.FieldName = "CorMaId"
        colCorMaId_Res.MinWidth = 22
        colCorMaId_Res.Name = "colCorMaId_Res"
        colCorMaId_Res.OptionsColumn.AllowEdit = False
        colCorMaId_Res.Width = 87
        '
        'colCmoPayId_Res
        '
        colCmoPayId_Res.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayId_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayId_Res.Caption = "Pay Item Id"
        colCmoPayId_Res.FieldName = "CmoPayId"
        colCmoPayId_Res.MinWidth = 22
        colCmoPayId_Res.Name = "colCmoPayId_Res"
        colCmoPayId_Res.OptionsColumn.AllowEdit = False
        colCmoPayId_Res.Width = 87
        '
        'colCmoPaySt_Res
        '
        colCmoPaySt_Res.AppearanceHeader.Options.UseTextOptions = True
        colCmoPaySt_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPaySt_Res.Caption = "Pay Item Status"
        colCmoPaySt_Res.ColumnEdit = gluPayItemStatus
        colCmoPaySt_Res.FieldName = "CmoPaySt"
        colCmoPaySt_Res.MinWidth = 22
        colCmoPaySt_Res.Name = "colCmoPaySt_Res"
        colCmoPaySt_Res.OptionsColumn.AllowEdit = False
        colCmoPaySt_Res.Width = 87
        '
        'colCmoPayFactor
        '
        colCmoPayFactor.AppearanceHeader.Options.UseTextOptions = True
        colCmoPayFactor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoPayFactor.Caption = "Pay Item Qty Factor"
        colCmoPayFactor.FieldName = "CmoPayFactor"
        colCmoPayFactor.MinWidth = 22
        colCmoPayFactor.Name = "colCmoPayFactor"
        colCmoPayFactor.OptionsColumn.AllowEdit = False
        colCmoPayFactor.Width = 87
        '
        'colCmoResRate
        '
        colCmoResRate.AppearanceHeader.Options.UseTextOptions = True
        colCmoResRate.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResRate.Caption = "Rate"
        colCmoResRate.ColumnEdit = repNumeric2
        colCmoResRate.DisplayFormat.FormatString = "c2"
        colCmoResRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoResRate.FieldName = "CmoResRate"
        colCmoResRate.MinWidth = 22
        colCmoResRate.Name = "colCmoResRate"
        colCmoResRate.Tag = "1"
        colCmoResRate.Visible = True
        colCmoResRate.VisibleIndex = 5
        colCmoResRate.Width = 117
        '
        'colCmoResManHr
        '
        colCmoResManHr.AppearanceHeader.Options.UseTextOptions = True
        colCmoResManHr.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResManHr.Caption = "Production hours/qty"
        colCmoResManHr.DisplayFormat.FormatString = "n2"
        colCmoResManHr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoResManHr.FieldName = "CmoResManHr"
        colCmoResManHr.MinWidth = 22
        colCmoResManHr.Name = "colCmoResManHr"
        colCmoResManHr.OptionsColumn.AllowEdit = False
        colCmoResManHr.Visible = True
        colCmoResManHr.VisibleIndex = 7
        colCmoResManHr.Width = 156
        '
        'colCmoResQty
        '
        colCmoResQty.AppearanceHeader.Options.UseTextOptions = True
        colCmoResQty.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResQty.Caption = "Qty"
        colCmoResQty.ColumnEdit = RepositoryItemCalcEdit1
        colCmoResQty.DisplayFormat.FormatString = "n4"
        colCmoResQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoResQty.FieldName = "CmoResQty"
        colCmoResQty.MinWidth = 22
        colCmoResQty.Name = "colCmoResQty"
        colCmoResQty.Tag = "1"
        colCmoResQty.Visible = True
        colCmoResQty.VisibleIndex = 3
        colCmoResQty.Width = 117
        '
        'colCmoResUm
        '
        colCmoResUm.AppearanceHeader.Options.UseTextOptions = True
        colCmoResUm.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResUm.Caption = "UM"
        colCmoResUm.FieldName = "CmoResUm"
        colCmoResUm.MinWidth = 22
        colCmoResUm.Name = "colCmoResUm"
        colCmoResUm.OptionsColumn.AllowEdit = False
        colCmoResUm.Visible = True
        colCmoResUm.VisibleIndex = 4
        colCmoResUm.Width = 57
        '
        'colCmoResQtyBilled
        '
        colCmoResQtyBilled.AppearanceHeader.Options.UseTextOptions = True
        colCmoResQtyBilled.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResQtyBilled.Caption = "Qty Billed"
        colCmoResQtyBilled.FieldName = "CmoResQtyBilled"
        colCmoResQtyBilled.MinWidth = 22
        colCmoResQtyBilled.Name = "colCmoResQtyBilled"
        colCmoResQtyBilled.OptionsColumn.AllowEdit = False
        colCmoResQtyBilled.Width = 87
        '
        'colCmoResTotal
        '
        colCmoResTotal.AppearanceHeader.Options.UseTextOptions = True
        colCmoResTotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResTotal.Caption = "Total"
        colCmoResTotal.DisplayFormat.FormatString = "c2"
        colCmoResTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoResTotal.FieldName = "CmoResTotal"
        colCmoResTotal.MinWidth = 22
        colCmoResTotal.Name = "colCmoResTotal"
        colCmoResTotal.OptionsColumn.ReadOnly = True
        colCmoResTotal.Tag = "1"
        colCmoResTotal.Visible = True
        colCmoResTotal.VisibleIndex = 6
        colCmoResTotal.Width = 117
        '
        'colRfqMaId_Res
        '
        colRfqMaId_Res.AppearanceHeader.Options.UseTextOptions = True
        colRfqMaId_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colRfqMaId_Res.Caption = "RFQ"
        colRfqMaId_Res.FieldName = "RfqMaId"
        colRfqMaId_Res.MinWidth = 22
        colRfqMaId_Res.Name = "colRfqMaId_Res"
        colRfqMaId_Res.OptionsColumn.AllowEdit = False
        colRfqMaId_Res.Width = 87
        '
        'colQteAward_Resource
        '
        colQteAward_Resource.AppearanceHeader.Options.UseTextOptions = True
        colQteAward_Resource.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colQteAward_Resource.Caption = "Awarded"
        colQteAward_Resource.FieldName = "QteAward"
        colQteAward_Resource.MinWidth = 22
        colQteAward_Resource.Name = "colQteAward_Resource"
        colQteAward_Resource.OptionsColumn.AllowEdit = False
        colQteAward_Resource.Width = 87
        '
        'colCmoResMaCl
        '
        colCmoResMaCl.AppearanceHeader.Options.UseTextOptions = True
        colCmoResMaCl.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResMaCl.Caption = "Class"
        colCmoResMaCl.FieldName = "CmoResMaCl"
        colCmoResMaCl.MinWidth = 22
        colCmoResMaCl.Name = "colCmoResMaCl"
        colCmoResMaCl.OptionsColumn.AllowEdit = False
        colCmoResMaCl.Width = 87
        '
        'colAlvariaCrBy_Res
        '
        colAlvariaCrBy_Res.AppearanceHeader.Options.UseTextOptions = True
        colAlvariaCrBy_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colAlvariaCrBy_Res.Caption = "Created By"
        colAlvariaCrBy_Res.FieldName = "AlvariaCrBy"
        colAlvariaCrBy_Res.MinWidth = 22
        colAlvariaCrBy_Res.Name = "colAlvariaCrBy_Res"
        colAlvariaCrBy_Res.OptionsColumn.AllowEdit = False
        colAlvariaCrBy_Res.OptionsColumn.ReadOnly = True
        colAlvariaCrBy_Res.Width = 87
        '
        'colAlvariaCrByDa_Res
        '
        colAlvariaCrByDa_Res.AppearanceHeader.Options.UseTextOptions = True
        colAlvariaCrByDa_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colAlvariaCrByDa_Res.Caption = "Created Date"
        colAlvariaCrByDa_Res.DisplayFormat.FormatString = "G"
        colAlvariaCrByDa_Res.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colAlvariaCrByDa_Res.FieldName = "AlvariaCrByDa"
        colAlvariaCrByDa_Res.MinWidth = 22
        colAlvariaCrByDa_Res.Name = "colAlvariaCrByDa_Res"
        colAlvariaCrByDa_Res.OptionsColumn.AllowEdit = False
        colAlvariaCrByDa_Res.OptionsColumn.ReadOnly = True
        colAlvariaCrByDa_Res.Width = 87
        '
        'colAlvariaMoBy_Res
        '
        colAlvariaMoBy_Res.AppearanceHeader.Options.UseTextOptions = True
        colAlvariaMoBy_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colAlvariaMoBy_Res.Caption = "Modified By"
        colAlvariaMoBy_Res.FieldName = "AlvariaMoBy"
        colAlvariaMoBy_Res.MinWidth = 22
        colAlvariaMoBy_Res.Name = "colAlvariaMoBy_Res"
        colAlvariaMoBy_Res.OptionsColumn.AllowEdit = False
        colAlvariaMoBy_Res.OptionsColumn.ReadOnly = True
        colAlvariaMoBy_Res.Width = 87
        '
        'colAlvariaMoByDa_Res
        '
        colAlvariaMoByDa_Res.AppearanceHeader.Options.UseTextOptions = True
        colAlvariaMoByDa_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colAlvariaMoByDa_Res.Caption = "Modified Date"
        colAlvariaMoByDa_Res.DisplayFormat.FormatString = "G"
        colAlvariaMoByDa_Res.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colAlvariaMoByDa_Res.FieldName = "AlvariaMoByDa"
        colAlvariaMoByDa_Res.MinWidth = 22
        colAlvariaMoByDa_Res.Name = "colAlvariaMoByDa_Res"
        colAlvariaMoByDa_Res.OptionsColumn.AllowEdit = False
        colAlvariaMoByDa_Res.OptionsColumn.ReadOnly = True
        colAlvariaMoByDa_Res.Width = 87
        '
        'colCmoResMaTy
        '
        colCmoResMaTy.AppearanceHeader.Options.UseTextOptions = True
        colCmoResMaTy.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResMaTy.Caption = "Type"
        colCmoResMaTy.FieldName = "CmoResMaTy"
        colCmoResMaTy.MinWidth = 22
        colCmoResMaTy.Name = "colCmoResMaTy"
        colCmoResMaTy.OptionsColumn.AllowEdit = False
        colCmoResMaTy.Visible = True
        colCmoResMaTy.VisibleIndex = 2
        colCmoResMaTy.Width = 175
        '
        'colCmoResMaNotes
        '
        colCmoResMaNotes.AppearanceHeader.Options.UseTextOptions = True
        colCmoResMaNotes.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResMaNotes.Caption = "Notes"
        colCmoResMaNotes.ColumnEdit = memNotes
        colCmoResMaNotes.FieldName = "CmoResMaNotes"
        colCmoResMaNotes.MinWidth = 22
        colCmoResMaNotes.Name = "colCmoResMaNotes"
        colCmoResMaNotes.Visible = True
        colCmoResMaNotes.VisibleIndex = 8
        colCmoResMaNotes.Width = 467
        '
        'colCmoResLiEqpOwnCost
        '
        colCmoResLiEqpOwnCost.AppearanceHeader.Options.UseTextOptions = True
        colCmoResLiEqpOwnCost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResLiEqpOwnCost.Caption = "Eqp Ownership Cost"
        colCmoResLiEqpOwnCost.DisplayFormat.FormatString = "c2"
        colCmoResLiEqpOwnCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoResLiEqpOwnCost.FieldName = "CmoResLiEqpOwnCost"
        colCmoResLiEqpOwnCost.MinWidth = 22
        colCmoResLiEqpOwnCost.Name = "colCmoResLiEqpOwnCost"
        colCmoResLiEqpOwnCost.OptionsColumn.AllowEdit = False
        colCmoResLiEqpOwnCost.Tag = "Eqp"
        colCmoResLiEqpOwnCost.Width = 87
        '
        'colCmoResLiEqpFuelType
        '
        colCmoResLiEqpFuelType.AppearanceHeader.Options.UseTextOptions = True
        colCmoResLiEqpFuelType.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResLiEqpFuelType.Caption = "Equip Fuel Type"
        colCmoResLiEqpFuelType.FieldName = "CmoResLiEqpFuelType"
        colCmoResLiEqpFuelType.MinWidth = 22
        colCmoResLiEqpFuelType.Name = "colCmoResLiEqpFuelType"
        colCmoResLiEqpFuelType.OptionsColumn.AllowEdit = False
        colCmoResLiEqpFuelType.Tag = "Eqp"
        colCmoResLiEqpFuelType.Width = 87
        '
        'colCmoResLiEqpFuelCons
        '
        colCmoResLiEqpFuelCons.AppearanceHeader.Options.UseTextOptions = True
        colCmoResLiEqpFuelCons.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResLiEqpFuelCons.Caption = "Fuel Consumption/HR"
        colCmoResLiEqpFuelCons.FieldName = "CmoResLiEqpFuelCons"
        colCmoResLiEqpFuelCons.MinWidth = 22
        colCmoResLiEqpFuelCons.Name = "colCmoResLiEqpFuelCons"
        colCmoResLiEqpFuelCons.OptionsColumn.AllowEdit = False
        colCmoResLiEqpFuelCons.Tag = "Eqp"
        colCmoResLiEqpFuelCons.Width = 87
        '
        'colCmoResLiEqpRepCost
        '
        colCmoResLiEqpRepCost.AppearanceHeader.Options.UseTextOptions = True
        colCmoResLiEqpRepCost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResLiEqpRepCost.Caption = "Eqp Repair Cost/HR"
        colCmoResLiEqpRepCost.DisplayFormat.FormatString = "c2"
        colCmoResLiEqpRepCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoResLiEqpRepCost.FieldName = "CmoResLiEqpRepCost"
        colCmoResLiEqpRepCost.MinWidth = 22
        colCmoResLiEqpRepCost.Name = "colCmoResLiEqpRepCost"
        colCmoResLiEqpRepCost.OptionsColumn.AllowEdit = False
        colCmoResLiEqpRepCost.Tag = "Eqp"
        colCmoResLiEqpRepCost.Width = 87
        '
        'colCmoResLiEqpMaintCost
        '
        colCmoResLiEqpMaintCost.AppearanceHeader.Options.UseTextOptions = True
        colCmoResLiEqpMaintCost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResLiEqpMaintCost.Caption = "Eqp Maint Cost/HR"
        colCmoResLiEqpMaintCost.DisplayFormat.FormatString = "c2"
        colCmoResLiEqpMaintCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoResLiEqpMaintCost.FieldName = "CmoResLiEqpMaintCost"
        colCmoResLiEqpMaintCost.MinWidth = 22
        colCmoResLiEqpMaintCost.Name = "colCmoResLiEqpMaintCost"
        colCmoResLiEqpMaintCost.OptionsColumn.AllowEdit = False
        colCmoResLiEqpMaintCost.Tag = "Eqp"
        colCmoResLiEqpMaintCost.Width = 87
        '
        'colCmoResLiEqpWearCost
        '
        colCmoResLiEqpWearCost.AppearanceHeader.Options.UseTextOptions = True
        colCmoResLiEqpWearCost.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResLiEqpWearCost.Caption = "Eqp Wear Cost/HR"
        colCmoResLiEqpWearCost.DisplayFormat.FormatString = "c2"
        colCmoResLiEqpWearCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoResLiEqpWearCost.FieldName = "CmoResLiEqpWearCost"
        colCmoResLiEqpWearCost.MinWidth = 22
        colCmoResLiEqpWearCost.Name = "colCmoResLiEqpWearCost"
        colCmoResLiEqpWearCost.OptionsColumn.AllowEdit = False
        colCmoResLiEqpWearCost.Tag = "Eqp"
        colCmoResLiEqpWearCost.Width = 87
        '
        'colCmoCosAccId_Res
        '
        colCmoCosAccId_Res.AppearanceHeader.Options.UseTextOptions = True
        colCmoCosAccId_Res.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoCosAccId_Res.Caption = "Cost Account Id"
        colCmoCosAccId_Res.FieldName = "CmoCosAccId"
        colCmoCosAccId_Res.MinWidth = 22
        colCmoCosAccId_Res.Name = "colCmoCosAccId_Res"
        colCmoCosAccId_Res.OptionsColumn.ReadOnly = True
        '
        'colCmoResSequence
        '
        colCmoResSequence.AppearanceHeader.Options.UseTextOptions = True
        colCmoResSequence.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResSequence.Caption = "Sequence"
        colCmoResSequence.FieldName = "CmoResSequence"
        colCmoResSequence.Name = "colCmoResSequence"
        colCmoResSequence.Visible = True
        colCmoResSequence.VisibleIndex = 0
        colCmoResSequence.Width = 99
        '
        'colCmoResLiEqpFuelConsTotal
        '
        colCmoResLiEqpFuelConsTotal.AppearanceHeader.Options.UseTextOptions = True
        colCmoResLiEqpFuelConsTotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colCmoResLiEqpFuelConsTotal.Caption = "Fuel Consumption Total"
        colCmoResLiEqpFuelConsTotal.DisplayFormat.FormatString = "n2"
        colCmoResLiEqpFuelConsTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoResLiEqpFuelConsTotal.FieldName = "CmoResLiEqpFuelConsTotal"
        colCmoResLiEqpFuelConsTotal.Name = "colCmoResLiEqpFuelConsTotal"
        colCmoResLiEqpFuelConsTotal.OptionsColumn.ReadOnly = True
        '
        'colProductionBased
        '
        colProductionBased.AppearanceHeader.Options.UseTextOptions = True
        colProductionBased.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        colProductionBased.Caption = "Production Based"
        colProductionBased.FieldName = "ProductionBased"
        colProductionBased.Name = "colProductionBased"
        colProductionBased.Width = 136
        '
        'colCmoResLiEqpFuelCost
        '
        colCmoResLiEqpFuelCost.Caption = "Fuel Cost/HR"
        colCmoResLiEqpFuelCost.DisplayFormat.FormatString = "c2"
        colCmoResLiEqpFuelCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colCmoResLiEqpFuelCost.FieldName = "CmoResLiEqpFuelCost"
        colCmoResLiEqpFuelCost.Name = "colCmoResLiEqpFuelCost"
        colCmoResLiEqpFuelCost.OptionsColumn.AllowEdit = False
        colCmoResLiEqpFuelCost.OptionsColumn.ReadOnly = True
        '
        'colCostAccount_Res
        '
        colCostAccount_Res.Caption = "Cost Account"
        colCostAccount_Res.FieldName = "CostAccount"
        colCostAccount_Res.Name = "colCostAccount_Res"
        colCostAccount_Res.OptionsColumn.ReadOnly = True
        colCostAccount_Res.Width = 199
        '
        'colFuelRate
        '
        colFuelRate.Caption = "Fuel Rate"
        colFuelRate.ColumnEdit = txtCurrency
        colFuelRate.FieldName = "FuelRate"
        colFuelRate.Name = "colFuelRate"
        colFuelRate.OptionsColumn.ReadOnly = True
        colFuelRate.Width = 125
        '
        'dgvCmoQteMaCos
        '
        dgvCmoQteMaCos.ColumnPanelRowHeight = 0
        dgvCmoQteMaCos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colAddCoCnId_CmoCos, colQteMaUp_CmoCos, colQteMaTot_CmoCos, colQteAward_CmoCos, colQteNo_CmoCos})
        dgvCmoQteMaCos.DetailHeight = 1500
        dgvCmoQteMaCos.FooterPanelHeight = 0
        dgvCmoQteMaCos.GridControl = grcPrjCmo
        dgvCmoQteMaCos.GroupRowHeight = 0
        dgvCmoQteMaCos.LevelIndent = 0
        dgvCmoQteMaCos.Name = "dgvCmoQteMaCos"
        dgvCmoQteMaCos.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        dgvCmoQteMaCos.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        dgvCmoQteMaCos.OptionsBehavior.Editable = False
        dgvCmoQteMaCos.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        dgvCmoQteMaCos.OptionsDetail.AllowExpandEmptyDetails = True
        dgvCmoQteMaCos.OptionsEditForm.PopupEditFormWidth = 799
        dgvCmoQteMaCos.OptionsView.ColumnAutoWidth = False
        dgvCmoQteMaCos.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        dgvCmoQteMaCos.OptionsView.ShowGroupPanel = False
        dgvCmoQteMaCos.PreviewIndent = 0
        dgvCmoQteMaCos.RowHeight = 0
        dgvCmoQteMaCos.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.None
        dgvCmoQteMaCos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colQteMaTot_CmoCos, DevExpress.Data.ColumnSortOrder.Ascending)})
        dgvCmoQteMaCos.ViewCaption = "Quotes"
        dgvCmoQteMaCos.ViewCaptionHeight = 0
        '
        'colAddCoCnId_CmoCos
        '
        colAddCoCnId_CmoCos.Caption = "Vendor"
        colAddCoCnId_CmoCos.FieldName = "AddCoCnId"
        colAddCoCnId_CmoCos.Name = "colAddCoCnId_CmoCos"
        colAddCoCnId_CmoCos.Visible = True
        colAddCoCnId_CmoCos.VisibleIndex = 0
        colAddCoCnId_CmoCos.Width = 315
        '
        'colQteMaUp_CmoCos
        '
        colQteMaUp_CmoCos.Caption = "Unit Price"
        colQteMaUp_CmoCos.DisplayFormat.FormatString = "c2"
        colQteMaUp_CmoCos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colQteMaUp_CmoCos.FieldName = "QteMaUp"
        colQteMaUp_CmoCos.Name = "colQteMaUp_CmoCos"
        colQteMaUp_CmoCos.Visible = True
        colQteMaUp_CmoCos.VisibleIndex = 1
        colQteMaUp_CmoCos.Width = 120
        '
        'colQteMaTot_CmoCos
        '
        colQteMaTot_CmoCos.Caption = "Total"
        colQteMaTot_CmoCos.DisplayFormat.FormatString = "c2"
        colQteMaTot_CmoCos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colQteMaTot_CmoCos.FieldName = "QteMaTot"
        colQteMaTot_CmoCos.Name = "colQteMaTot_CmoCos"
        colQteMaTot_CmoCos.Visible = True
        colQteMaTot_CmoCos.VisibleIndex = 2
        colQteMaTot_CmoCos.Width = 197
        '
        'colQteAward_CmoCos
        '
        colQteAward_CmoCos.Caption = "Awarded"
        colQteAward_CmoCos.ColumnEdit = RepositoryItemCheckEdit4
        colQteAward_CmoCos.FieldName = "QteAward"
        colQteAward_CmoCos.Name = "colQteAward_CmoCos"
        colQteAward_CmoCos.Visible = True
        colQteAward_CmoCos.VisibleIndex = 3
        colQteAward_CmoCos.Width = 87
        '
        'colQteNo_CmoCos
        '
        colQteNo_CmoCos.Caption = "Notes"
        colQteNo_CmoCos.FieldName = "QteNo"
        colQteNo_CmoCos.Name = "colQteNo_CmoCos"
        colQteNo_CmoCos.Visible = True
        colQteNo_CmoCos.VisibleIndex = 4
        colQteNo_CmoCos.Width = 568
        '
        'dgvCostItemTakeoffItems
        '
        dgvCostItemTakeoffItems.ColumnPanelRowHeight = 0
        dgvCostItemTakeoffItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colTakItId, colCmoCosMaId_Tak, colTakItDesc, colTakItQ1, colTakItQ2, colTakItQ3, colTakItQ4, colTakItQ5, colTakItQ6, colTakItTotal, colTakItUm, colTakItPlan, colTakItSheet, colTakItDetail, colTakItNotes, colTakItExpression})
        dgvCostItemTakeoffItems.FooterPanelHeight = 0
        dgvCostItemTakeoffItems.GridControl = grcPrjCmo
        dgvCostItemTakeoffItems.GroupRowHeight = 0
        dgvCostItemTakeoffItems.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TakItTotal", colTakItTotal, "n4"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TakItQ1", colTakItQ1, "n4")})
        dgvCostItemTakeoffItems.LevelIndent = 0
        dgvCostItemTakeoffItems.Name = "dgvCostItemTakeoffItems"
        dgvCostItemTakeoffItems.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        dgvCostItemTakeoffItems.OptionsDetail.AllowExpandEmptyDetails = True
        dgvCostItemTakeoffItems.OptionsEditForm.PopupEditFormWidth = 799
        dgvCostItemTakeoffItems.OptionsView.ColumnAutoWidth = False
        dgvCostItemTakeoffItems.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[False]
        dgvCostItemTakeoffItems.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        dgvCostItemTakeoffItems.OptionsView.ShowFooter = True
        dgvCostItemTakeoffItems.PreviewIndent = 0
        dgvCostItemTakeoffItems.RowHeight = 0
        dgvCostItemTakeoffItems.ViewCaption = "Takeoff"
        dgvCostItemTakeoffItems.ViewCaptionHeight = 0
        '
        'colTakItId
        '
        colTakItId.Caption = "Id"
        colTakItId.FieldName = "TakItId"
        colTakItId.Name = "colTakItId"
        colTakItId.OptionsColumn.ReadOnly = True
        '
        'colCmoCosMaId_Tak
        '
        colCmoCosMaId_Tak.Caption = "Work Task Id"
        colCmoCosMaId_Tak.FieldName = "CmoCosMaId"
        colCmoCosMaId_Tak.Name = "colCmoCosMaId_Tak"
        colCmoCosMaId_Tak.OptionsColumn.ReadOnly = True
        '
        'colTakItDesc
        '
        colTakItDesc.Caption = "Description"
        colTakItDesc.FieldName = "TakItDesc"
        colTakItDesc.Name = "colTakItDesc"
        colTakItDesc.Visible = True
        colTakItDesc.VisibleIndex = 0
        colTakItDesc.Width = 393
        '
        'colTakItQ1
        '
        colTakItQ1.Caption = "Length"
        colTakItQ1.ColumnEdit = RepositoryItemCalcEdit1
        colTakItQ1.DisplayFormat.FormatString = "n2"
        colTakItQ1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colTakItQ1.FieldName = "TakItQ1"
        colTakItQ1.Name = "colTakItQ1"
        colTakItQ1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TakItQ1", "{0:0.##}")})
        colTakItQ1.Visible = True
        colTakItQ1.VisibleIndex = 2
        colTakItQ1.Width = 101
        '
        'colTakItQ2
        '
        colTakItQ2.Caption = "Width"
        colTakItQ2.ColumnEdit = RepositoryItemCalcEdit1
        colTakItQ2.DisplayFormat.FormatString = "n2"
        colTakItQ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colTakItQ2.FieldName = "TakItQ2"
        colTakItQ2.Name = "colTakItQ2"
        colTakItQ2.Visible = True
        colTakItQ2.VisibleIndex = 3
        colTakItQ2.Width = 94
        '
        'colTakItQ3
        '
        colTakItQ3.Caption = "Depth"
        colTakItQ3.ColumnEdit = RepositoryItemCalcEdit1
        colTakItQ3.DisplayFormat.FormatString = "n2"
        colTakItQ3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colTakItQ3.FieldName = "TakItQ3"
        colTakItQ3.Name = "colTakItQ3"
        colTakItQ3.Visible = True
        colTakItQ3.VisibleIndex = 4
        colTakItQ3.Width = 106
        '
        'colTakItQ4
        '
        colTakItQ4.Caption = "Conversion Factor 1"
        colTakItQ4.ColumnEdit = RepositoryItemCalcEdit1
        colTakItQ4.DisplayFormat.FormatString = "n4"
        colTakItQ4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colTakItQ4.FieldName = "TakItQ4"
        colTakItQ4.Name = "colTakItQ4"
        colTakItQ4.Visible = True
        colTakItQ4.VisibleIndex = 5
        colTakItQ4.Width = 99
        '
        'colTakItQ5
        '
        colTakItQ5.Caption = "Conversion Factor 2"
        colTakItQ5.ColumnEdit = RepositoryItemCalcEdit1
        colTakItQ5.DisplayFormat.FormatString = "n4"
        colTakItQ5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colTakItQ5.FieldName = "TakItQ5"
        colTakItQ5.Name = "colTakItQ5"
        colTakItQ5.Visible = True
        colTakItQ5.VisibleIndex = 6
        colTakItQ5.Width = 92
        '
        'colTakItQ6
        '
        colTakItQ6.Caption = "Qty"
        colTakItQ6.DisplayFormat.FormatString = "n2"
        colTakItQ6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colTakItQ6.FieldName = "TakItQ6"
        colTakItQ6.Name = "colTakItQ6"
        colTakItQ6.Visible = True
        colTakItQ6.VisibleIndex = 1
        '
        'colTakItTotal
        '
        colTakItTotal.Caption = "Takeoff Total"
        colTakItTotal.DisplayFormat.FormatString = "n4"
        colTakItTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colTakItTotal.FieldName = "TakItTotal"
        colTakItTotal.Name = "colTakItTotal"
        colTakItTotal.OptionsColumn.ReadOnly = True
        colTakItTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TakItTotal", "{0:n4}")})
        colTakItTotal.Visible = True
        colTakItTotal.VisibleIndex = 7
        colTakItTotal.Width = 112
        '
        'colTakItUm
        '
        colTakItUm.Caption = "UM"
        colTakItUm.FieldName = "TakItUm"
        colTakItUm.Name = "colTakItUm"
        colTakItUm.Visible = True
        colTakItUm.VisibleIndex = 8
        colTakItUm.Width = 73
        '
        'colTakItPlan
        '
        colTakItPlan.Caption = "Plan"
        colTakItPlan.FieldName = "TakItPlan"
        colTakItPlan.Name = "colTakItPlan"
        colTakItPlan.Visible = True
        colTakItPlan.VisibleIndex = 9
        '
        'colTakItSheet
        '
        colTakItSheet.Caption = "Plan Sheet"
        colTakItSheet.FieldName = "TakItSheet"
        colTakItSheet.Name = "colTakItSheet"
        colTakItSheet.Visible = True
        colTakItSheet.VisibleIndex = 10
        colTakItSheet.Width = 82
        '
        'colTakItDetail
        '
        colTakItDetail.Caption = "Plan Detail"
        colTakItDetail.FieldName = "TakItDetail"
        colTakItDetail.Name = "colTakItDetail"
        colTakItDetail.Visible = True
        colTakItDetail.VisibleIndex = 11
        colTakItDetail.Width = 104
        '
        'colTakItNotes
        '
        colTakItNotes.Caption = "Notes"
        colTakItNotes.FieldName = "TakItNo"
        colTakItNotes.Name = "colTakItNotes"
        colTakItNotes.Visible = True
        colTakItNotes.VisibleIndex = 12
        colTakItNotes.Width = 337
        '
        'colTakItExpression
        '
        colTakItExpression.Caption = "Takeoff Expression Result"
        colTakItExpression.FieldName = "colTakItExpression"
        colTakItExpression.Name = "colTakItExpression"
        colTakItExpression.ShowUnboundExpressionMenu = True
        colTakItExpression.UnboundDataType = GetType(Decimal)
        colTakItExpression.UnboundExpression = "[TakItQ1] * [TakItQ2]"
        colTakItExpression.Visible = True
        colTakItExpression.VisibleIndex = 13
        '
        'dgvRfqMaCn
        '
        dgvRfqMaCn.ColumnPanelRowHeight = 0
        dgvRfqMaCn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colRfqMaCnId, colAddCoCnId_RfqCn, colRfqMaCnStatus, colRfqMaCnNo, colPrjMaId_RfqCn, colRfqMaId_RfqCn, colAlvariaCrBy1, colAlvariaCrByDa1, colAlvariaMoBy1, colAlvariaMoByDa1, colRfqQteTot, colRfqQteAward, colRfqMaCnQteExp})
        dgvRfqMaCn.DetailHeight = 1500
        dgvRfqMaCn.FooterPanelHeight = 0
        dgvRfqMaCn.GridControl = grcQuotes
        dgvRfqMaCn.GroupRowHeight = 0
        dgvRfqMaCn.LevelIndent = 0
        dgvRfqMaCn.Name = "dgvRfqMaCn"
        dgvRfqMaCn.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        dgvRfqMaCn.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        dgvRfqMaCn.OptionsEditForm.PopupEditFormWidth = 799
        dgvRfqMaCn.OptionsView.ColumnAutoWidth = False
        dgvRfqMaCn.OptionsView.ShowDetailButtons = False
        dgvRfqMaCn.OptionsView.ShowGroupPanel = False
        dgvRfqMaCn.PreviewIndent = 0
        dgvRfqMaCn.RowHeight = 0
        dgvRfqMaCn.ViewCaption = "Vendors"
        dgvRfqMaCn.ViewCaptionHeight = 0
        '
        'colRfqMaCnId
        '
        colRfqMaCnId.Caption = "Rfq Vendor Id"
        colRfqMaCnId.FieldName = "RfqMaCnId"
        colRfqMaCnId.Name = "colRfqMaCnId"
        colRfqMaCnId.OptionsColumn.AllowEdit = False
        '
        'colAddCoCnId_RfqCn
        '
        colAddCoCnId_RfqCn.Caption = "Vendor"
        colAddCoCnId_RfqCn.FieldName = "AddCoCnId"
        colAddCoCnId_RfqCn.Name = "colAddCoCnId_RfqCn"
        colAddCoCnId_RfqCn.Visible = True
        colAddCoCnId_RfqCn.VisibleIndex = 0
        colAddCoCnId_RfqCn.Width = 440
        '
        'colRfqMaCnStatus
        '
        colRfqMaCnStatus.Caption = "Status"
        colRfqMaCnStatus.FieldName = "RfqMaCnStatus"
        colRfqMaCnStatus.Name = "colRfqMaCnStatus"
        colRfqMaCnStatus.Visible = True
        colRfqMaCnStatus.VisibleIndex = 2
        colRfqMaCnStatus.Width = 132
        '
        'colRfqMaCnNo
        '
        colRfqMaCnNo.Caption = "Notes"
        colRfqMaCnNo.FieldName = "RfqMaCnNo"
        colRfqMaCnNo.Name = "colRfqMaCnNo"
        colRfqMaCnNo.Visible = True
        colRfqMaCnNo.VisibleIndex = 5
        colRfqMaCnNo.Width = 479
        '
        'colPrjMaId_RfqCn
        '
        colPrjMaId_RfqCn.FieldName = "PrjMaId"
        colPrjMaId_RfqCn.Name = "colPrjMaId_RfqCn"
        colPrjMaId_RfqCn.OptionsColumn.AllowEdit = False
        '
        'colRfqMaId_RfqCn
        '
        colRfqMaId_RfqCn.FieldName = "RfqMaId"
        colRfqMaId_RfqCn.Name = "colRfqMaId_RfqCn"
        colRfqMaId_RfqCn.OptionsColumn.AllowEdit = False
        colRfqMaId_RfqCn.Width = 143
        '
        'colAlvariaCrBy1
        '
        colAlvariaCrBy1.FieldName = "AlvariaCrBy"
        colAlvariaCrBy1.Name = "colAlvariaCrBy1"
        colAlvariaCrBy1.OptionsColumn.AllowEdit = False
        '
        'colAlvariaCrByDa1
        '
        colAlvariaCrByDa1.FieldName = "AlvariaCrByDa"
        colAlvariaCrByDa1.Name = "colAlvariaCrByDa1"
        colAlvariaCrByDa1.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoBy1
        '
        colAlvariaMoBy1.FieldName = "AlvariaMoBy"
        colAlvariaMoBy1.Name = "colAlvariaMoBy1"
        colAlvariaMoBy1.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoByDa1
        '
        colAlvariaMoByDa1.FieldName = "AlvariaMoByDa"
        colAlvariaMoByDa1.Name = "colAlvariaMoByDa1"
        colAlvariaMoByDa1.OptionsColumn.AllowEdit = False
        '
        'colRfqQteTot
        '
        colRfqQteTot.AppearanceHeader.Options.UseTextOptions = True
        colRfqQteTot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colRfqQteTot.Caption = "Quote Total"
        colRfqQteTot.DisplayFormat.FormatString = "c2"
        colRfqQteTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colRfqQteTot.FieldName = "RfqQteTot"
        colRfqQteTot.Name = "colRfqQteTot"
        colRfqQteTot.OptionsColumn.AllowEdit = False
        colRfqQteTot.Visible = True
        colRfqQteTot.VisibleIndex = 1
        colRfqQteTot.Width = 204
        '
        'colRfqQteAward
        '
        colRfqQteAward.AppearanceCell.Options.UseTextOptions = True
        colRfqQteAward.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colRfqQteAward.AppearanceHeader.Options.UseTextOptions = True
        colRfqQteAward.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colRfqQteAward.Caption = "Awarded"
        colRfqQteAward.ColumnEdit = RepositoryItemCheckEdit3
        colRfqQteAward.FieldName = "RfqQteAward"
        colRfqQteAward.Name = "colRfqQteAward"
        colRfqQteAward.OptionsColumn.AllowEdit = False
        colRfqQteAward.Visible = True
        colRfqQteAward.VisibleIndex = 3
        colRfqQteAward.Width = 91
        '
        'RepositoryItemCheckEdit3
        '
        RepositoryItemCheckEdit3.AutoHeight = False
        RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        RepositoryItemCheckEdit3.ValueChecked = 1
        RepositoryItemCheckEdit3.ValueUnchecked = 0
        '
        'colRfqMaCnQteExp
        '
        colRfqMaCnQteExp.AppearanceCell.Options.UseTextOptions = True
        colRfqMaCnQteExp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colRfqMaCnQteExp.AppearanceHeader.Options.UseTextOptions = True
        colRfqMaCnQteExp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colRfqMaCnQteExp.Caption = "Expiration Date"
        colRfqMaCnQteExp.FieldName = "RfqMaCnQteExp"
        colRfqMaCnQteExp.Name = "colRfqMaCnQteExp"
        colRfqMaCnQteExp.Visible = True
        colRfqMaCnQteExp.VisibleIndex = 4
        colRfqMaCnQteExp.Width = 139
        '
        'grcQuotes
        '
        grcQuotes.Dock = DockStyle.Fill
        grcQuotes.EmbeddedNavigator.Margin = New Padding(4, 2, 4, 2)
        GridLevelNode37.LevelTemplate = dgvRfqMaCn
        GridLevelNode38.LevelTemplate = dgvQteMa
        GridLevelNode38.RelationName = "rfqmacn_qtema"
        GridLevelNode39.LevelTemplate = dgvQteMaPay
        GridLevelNode39.RelationName = "rfqmacn_qtemapay"
        GridLevelNode37.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode38, GridLevelNode39})
        GridLevelNode37.RelationName = "rfqma_rfqmacn"
        GridLevelNode40.LevelTemplate = dgvRfqTdeSel
        GridLevelNode40.RelationName = "rfqma_rfqtdesel"
        GridLevelNode41.LevelTemplate = dgvRfqMaAtt
        GridLevelNode41.RelationName = "rfqma_rfqmaatt"
        grcQuotes.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode37, GridLevelNode40, GridLevelNode41})
        grcQuotes.Location = New Point(0, 0)
        grcQuotes.MainView = dgvRfqMa
        grcQuotes.Margin = New Padding(4, 2, 4, 2)
        grcQuotes.MenuManager = RibbonControl1
        grcQuotes.Name = "grcQuotes"
        grcQuotes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemCheckEdit3})
        grcQuotes.Size = New Size(1933, 710)
        grcQuotes.TabIndex = 0
        grcQuotes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvRfqTdeSel, dgvRfqMaAtt, dgvRfqMa, dgvQteMa, dgvQteMaPay, dgvRfqMaCn})
        '
        'dgvRfqTdeSel
        '
        dgvRfqTdeSel.ColumnPanelRowHeight = 0
        dgvRfqTdeSel.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {coltdeid_rfqcn})
        dgvRfqTdeSel.DetailHeight = 1500
        dgvRfqTdeSel.FooterPanelHeight = 0
        dgvRfqTdeSel.GridControl = grcQuotes
        dgvRfqTdeSel.GroupRowHeight = 0
        dgvRfqTdeSel.LevelIndent = 0
        dgvRfqTdeSel.Name = "dgvRfqTdeSel"
        dgvRfqTdeSel.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        dgvRfqTdeSel.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        dgvRfqTdeSel.OptionsBehavior.Editable = False
        dgvRfqTdeSel.OptionsEditForm.PopupEditFormWidth = 799
        dgvRfqTdeSel.OptionsSelection.MultiSelect = True
        dgvRfqTdeSel.OptionsView.ColumnAutoWidth = False
        dgvRfqTdeSel.OptionsView.ShowGroupPanel = False
        dgvRfqTdeSel.PreviewIndent = 0
        dgvRfqTdeSel.RowHeight = 0
        dgvRfqTdeSel.ViewCaption = "Trades"
        dgvRfqTdeSel.ViewCaptionHeight = 0
        '
        'coltdeid_rfqcn
        '
        coltdeid_rfqcn.Caption = "Trade"
        coltdeid_rfqcn.FieldName = "tdeid"
        coltdeid_rfqcn.Name = "coltdeid_rfqcn"
        coltdeid_rfqcn.Visible = True
        coltdeid_rfqcn.VisibleIndex = 0
        coltdeid_rfqcn.Width = 633
        '
        'dgvRfqMaAtt
        '
        dgvRfqMaAtt.ColumnPanelRowHeight = 0
        dgvRfqMaAtt.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colRfqMaAttDesc, colRfqMaAttFile, colRfqMaAttNotes})
        dgvRfqMaAtt.DetailHeight = 1500
        dgvRfqMaAtt.FooterPanelHeight = 0
        dgvRfqMaAtt.GridControl = grcQuotes
        dgvRfqMaAtt.GroupRowHeight = 0
        dgvRfqMaAtt.LevelIndent = 0
        dgvRfqMaAtt.Name = "dgvRfqMaAtt"
        dgvRfqMaAtt.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        dgvRfqMaAtt.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        dgvRfqMaAtt.OptionsEditForm.PopupEditFormWidth = 799
        dgvRfqMaAtt.OptionsView.ColumnAutoWidth = False
        dgvRfqMaAtt.OptionsView.ShowGroupPanel = False
        dgvRfqMaAtt.PreviewIndent = 0
        dgvRfqMaAtt.RowHeight = 0
        dgvRfqMaAtt.ViewCaption = "Attachments"
        dgvRfqMaAtt.ViewCaptionHeight = 0
        '
        'colRfqMaAttDesc
        '
        colRfqMaAttDesc.Caption = "Attachment Name"
        colRfqMaAttDesc.FieldName = "RfqMaAttDesc"
        colRfqMaAttDesc.Name = "colRfqMaAttDesc"
        colRfqMaAttDesc.Visible = True
        colRfqMaAttDesc.VisibleIndex = 0
        colRfqMaAttDesc.Width = 325
        '
        'colRfqMaAttFile
        '
        colRfqMaAttFile.Caption = "Location"
        colRfqMaAttFile.FieldName = "RfqMaAttFile"
        colRfqMaAttFile.Name = "colRfqMaAttFile"
        colRfqMaAttFile.Visible = True
        colRfqMaAttFile.VisibleIndex = 1
        colRfqMaAttFile.Width = 327
        '
        'colRfqMaAttNotes
        '
        colRfqMaAttNotes.Caption = "Notes"
        colRfqMaAttNotes.FieldName = "RfqMaAttNotes"
        colRfqMaAttNotes.Name = "colRfqMaAttNotes"
        colRfqMaAttNotes.Visible = True
        colRfqMaAttNotes.VisibleIndex = 2
        colRfqMaAttNotes.Width = 609
        '
        'dgvRfqMa
        '
        dgvRfqMa.ColumnPanelRowHeight = 0
        dgvRfqMa.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colRfqMaId, colPrjMaId2, colRfqMaRo, colRfqMaDe, colRfqMaNo, colRfqMaCa, colRfqMaQte, colRfqMaRfq, colAlvariaCrBy_RfqMa, colAlvariaCrByDa_RfqMa, colAlvariaMoBy_RfqMa, colAlvariaMoByDa_RfqMa, colRfqMaDate, colRfqMaDateDue, colRfqMaSubBy, colRfqMaFtp, colRfqEntityId})
        dgvRfqMa.DetailHeight = 1500
        dgvRfqMa.FooterPanelHeight = 0
        dgvRfqMa.GridControl = grcQuotes
        dgvRfqMa.GroupCount = 1
        dgvRfqMa.GroupRowHeight = 0
        dgvRfqMa.LevelIndent = 0
        dgvRfqMa.Name = "dgvRfqMa"
        dgvRfqMa.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        dgvRfqMa.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        dgvRfqMa.OptionsBehavior.AutoExpandAllGroups = True
        dgvRfqMa.OptionsDetail.AllowExpandEmptyDetails = True
        dgvRfqMa.OptionsEditForm.PopupEditFormWidth = 799
        dgvRfqMa.OptionsView.ColumnAutoWidth = False
        dgvRfqMa.OptionsView.ShowDetailButtons = False
        dgvRfqMa.OptionsView.ShowGroupPanel = False
        dgvRfqMa.PreviewIndent = 0
        dgvRfqMa.RowHeight = 0
        dgvRfqMa.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colRfqEntityId, DevExpress.Data.ColumnSortOrder.Ascending)})
        dgvRfqMa.ViewCaptionHeight = 0
        '
        'colRfqMaId
        '
        colRfqMaId.Caption = "RFQ ID"
        colRfqMaId.FieldName = "RfqMaId"
        colRfqMaId.Name = "colRfqMaId"
        '
        'colPrjMaId2
        '
        colPrjMaId2.Caption = "Project"
        colPrjMaId2.FieldName = "PrjMaId"
        colPrjMaId2.Name = "colPrjMaId2"
        '
        'colRfqMaRo
        '
        colRfqMaRo.FieldName = "RfqMaRo"
        colRfqMaRo.Name = "colRfqMaRo"
        '
        'colRfqMaDe
        '
        colRfqMaDe.Caption = "Description"
        colRfqMaDe.FieldName = "RfqMaDe"
        colRfqMaDe.Name = "colRfqMaDe"
        colRfqMaDe.Visible = True
        colRfqMaDe.VisibleIndex = 0
        colRfqMaDe.Width = 461
        '
        'colRfqMaNo
        '
        colRfqMaNo.Caption = "Notes"
        colRfqMaNo.FieldName = "RfqMaNo"
        colRfqMaNo.Name = "colRfqMaNo"
        colRfqMaNo.Visible = True
        colRfqMaNo.VisibleIndex = 3
        colRfqMaNo.Width = 563
        '
        'colRfqMaCa
        '
        colRfqMaCa.FieldName = "RfqMaCa"
        colRfqMaCa.Name = "colRfqMaCa"
        '
        'colRfqMaQte
        '
        colRfqMaQte.FieldName = "RfqMaQte"
        colRfqMaQte.Name = "colRfqMaQte"
        '
        'colRfqMaRfq
        '
        colRfqMaRfq.FieldName = "RfqMaRfq"
        colRfqMaRfq.Name = "colRfqMaRfq"
        '
        'colAlvariaCrBy_RfqMa
        '
        colAlvariaCrBy_RfqMa.FieldName = "AlvariaCrBy"
        colAlvariaCrBy_RfqMa.Name = "colAlvariaCrBy_RfqMa"
        colAlvariaCrBy_RfqMa.OptionsColumn.ReadOnly = True
        '
        'colAlvariaCrByDa_RfqMa
        '
        colAlvariaCrByDa_RfqMa.FieldName = "AlvariaCrByDa"
        colAlvariaCrByDa_RfqMa.Name = "colAlvariaCrByDa_RfqMa"
        colAlvariaCrByDa_RfqMa.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoBy_RfqMa
        '
        colAlvariaMoBy_RfqMa.FieldName = "AlvariaMoBy"
        colAlvariaMoBy_RfqMa.Name = "colAlvariaMoBy_RfqMa"
        colAlvariaMoBy_RfqMa.OptionsColumn.ReadOnly = True
        '
        'colAlvariaMoByDa_RfqMa
        '
        colAlvariaMoByDa_RfqMa.FieldName = "AlvariaMoByDa"
        colAlvariaMoByDa_RfqMa.Name = "colAlvariaMoByDa_RfqMa"
        colAlvariaMoByDa_RfqMa.OptionsColumn.ReadOnly = True
        '
        'colRfqMaDate
        '
        colRfqMaDate.AppearanceCell.Options.UseTextOptions = True
        colRfqMaDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colRfqMaDate.AppearanceHeader.Options.UseTextOptions = True
        colRfqMaDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colRfqMaDate.Caption = "Date"
        colRfqMaDate.FieldName = "RfqMaDate"
        colRfqMaDate.Name = "colRfqMaDate"
        colRfqMaDate.Visible = True
        colRfqMaDate.VisibleIndex = 1
        colRfqMaDate.Width = 131
        '
        'colRfqMaDateDue
        '
        colRfqMaDateDue.AppearanceCell.Options.UseTextOptions = True
        colRfqMaDateDue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colRfqMaDateDue.AppearanceHeader.Options.UseTextOptions = True
        colRfqMaDateDue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colRfqMaDateDue.Caption = "Due Date"
        colRfqMaDateDue.FieldName = "RfqMaDateDue"
        colRfqMaDateDue.Name = "colRfqMaDateDue"
        colRfqMaDateDue.Visible = True
        colRfqMaDateDue.VisibleIndex = 2
        colRfqMaDateDue.Width = 115
        '
        'colRfqMaSubBy
        '
        colRfqMaSubBy.FieldName = "RfqMaSubBy"
        colRfqMaSubBy.Name = "colRfqMaSubBy"
        '
        'colRfqMaFtp
        '
        colRfqMaFtp.Caption = "FTP Site"
        colRfqMaFtp.FieldName = "RfqMaFtp"
        colRfqMaFtp.Name = "colRfqMaFtp"
        '
        'colRfqEntityId
        '
        colRfqEntityId.Caption = "RFQ Type"
        colRfqEntityId.FieldName = "RfqEntityId"
        colRfqEntityId.Name = "colRfqEntityId"
        colRfqEntityId.Visible = True
        colRfqEntityId.VisibleIndex = 1
        colRfqEntityId.Width = 215
        '
        'dgvQteMa
        '
        dgvQteMa.ColumnPanelRowHeight = 0
        dgvQteMa.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colQteMaId, colCmoResLiId_Qte, colQteMaUp, colQteMaQty, colQteMaTot, colQteNo, colQteAward_Qte, colCmoResLiCode, colCmoResLiDe, colCmoResLiUm, colPrjPhId_Qte, colCorMaId_Qte, colQteTdeId_Res})
        dgvQteMa.DetailHeight = 1500
        dgvQteMa.FooterPanelHeight = 0
        dgvQteMa.GridControl = grcQuotes
        dgvQteMa.GroupRowHeight = 0
        dgvQteMa.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QteMaTot", Nothing, "{0:c2}")})
        dgvQteMa.LevelIndent = 0
        dgvQteMa.Name = "dgvQteMa"
        dgvQteMa.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        dgvQteMa.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        dgvQteMa.OptionsEditForm.PopupEditFormWidth = 799
        dgvQteMa.OptionsSelection.MultiSelect = True
        dgvQteMa.OptionsView.ColumnAutoWidth = False
        dgvQteMa.OptionsView.ShowAutoFilterRow = True
        dgvQteMa.OptionsView.ShowGroupPanel = False
        dgvQteMa.PreviewIndent = 0
        dgvQteMa.RowHeight = 0
        dgvQteMa.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colPrjPhId_Qte, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colCmoResLiCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        dgvQteMa.ViewCaption = "Resources"
        dgvQteMa.ViewCaptionHeight = 0
        '
        'colQteMaId
        '
        colQteMaId.Caption = "Quote Item Id"
        colQteMaId.FieldName = "QteMaId"
        colQteMaId.Name = "colQteMaId"
        colQteMaId.OptionsColumn.AllowEdit = False
    End Sub

End Class
