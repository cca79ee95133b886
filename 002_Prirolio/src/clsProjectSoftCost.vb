' Loads one project's soft-cost markups and their per-item result rows into a single DataSet,
' computes markup amounts for cost items and pay items, and saves them back. The constructor must
' run first: it fills both tables, sets column defaults and links item rows to markups through
' ProjectSoftCostId. CalculatePayItemSoftCost drives the work by recomputing each child cost item
' with CalculateCostItemSoftCosts, then finding or creating one item row per markup for the pay
' item and rolling category totals onto the pay item row. Both calculations finish by saving
' dtProjectSoftCostItems, while DeleteSoftCostItems purges orphaned item rows in the database and
' reloads the table.
Imports MySqlConnector
Imports CaltaBex

Public Class clsProjectSoftCost
    '-------------------------------------------------------------------------------
    Public dsProjectSoftCost As New DataSet
    Public dtProjectSoftCost As New DataTable
    Public taProjectSoftCost As New MySqlDataAdapter
    ''' <summary>
    ''' Read only by CalculatePayItemSoftCost when a pay item has CmoPayCostSource 1; the
    ''' constructor does not set it, so it must be assigned before that path runs.
    ''' </summary>
    Public clsCostModel As ClsPrjCmo
    '-------------------------------------------------------------------------------
    Public dtProjectSoftCostItems As New DataTable
    Public taProjectSoftCostItems As New MySqlDataAdapter
    '-------------------------------------------------------------------------------
    Public parAddCalcType As New MySqlParameter("@parProjectSoftCostCalcType", MySqlDbType.VarChar)
    ''' <summary>
    ''' Set to the current pay item's CmoPayId each time CalculatePayItemSoftCost runs.
    ''' </summary>
    Public parPayItemId As New MySqlParameter("@parPayItemId", MySqlDbType.VarChar)
    ''' <summary>
    ''' Filters both load queries and the delete statements, becomes the default ProjectId on new
    ''' rows, and is part of the key used to find item rows.
    ''' </summary>
    Public ProjectId As Integer
    Public EstimateId As Integer
    Public drProject As DataRow
    '-------------------------------------------------------------------------------
    Public Sub New(NewProjectId As Integer, NewEstimateId As Integer)
        ProjectId = NewProjectId
        EstimateId = NewEstimateId
        '------------------------------------------------------------------------------------------------
        Dim sqlProjectSoftCost As String
        sqlProjectSoftCost = "SELECT * FROM projectsoftcost" &
                             " WHERE ProjectId=" & ProjectId &
                             " ORDER BY ProjectSoftCostSequence"
        ' Markups load in ProjectSoftCostSequence order, which is also the order DataTable.Select
        ' returns them in the calculation loops unless the table is re-sorted.
        LoadData(dsProjectSoftCost, dtProjectSoftCost, taProjectSoftCost, sqlProjectSoftCost, "ProjectSoftCost", True)
        '-----------------------------------------------------------------------------------------------------------
        taProjectSoftCost.FillLoadOption = LoadOption.OverwriteChanges
        dtProjectSoftCost.Columns("ProjectId").DefaultValue = ProjectId
        dtProjectSoftCost.Columns("ProjectSoftCostValue").DefaultValue = 0
        dtProjectSoftCost.Columns("ProjectSoftCostAmount").DefaultValue = 0
        ' New markups start with all five cost categories as their basis, so a fresh markup
        ' applies its rate to labor, equipment, material, subcontract and other costs alike.
        dtProjectSoftCost.Columns("ProjectSoftCostCalcBasisLabor").DefaultValue = True
        dtProjectSoftCost.Columns("ProjectSoftCostCalcBasisEquip").DefaultValue = True
        dtProjectSoftCost.Columns("ProjectSoftCostCalcBasisMaterial").DefaultValue = True
        dtProjectSoftCost.Columns("ProjectSoftCostCalcBasisSubcontract").DefaultValue = True
        dtProjectSoftCost.Columns("ProjectSoftCostCalcBasisOther").DefaultValue = True
        dtProjectSoftCost.Columns("ProjectSoftCostCalcItem").DefaultValue = 1
        dtProjectSoftCost.Columns("ProjectSoftCostType").DefaultValue = 1
        ' New markups default to calc type 2, and both calculation methods only select calc type
        ' 4, so a new markup adds nothing until its type is changed to 4.
        dtProjectSoftCost.Columns("ProjectSoftCostCalcType").DefaultValue = 2
        SetDecimalDefaultValues(dtProjectSoftCost)
        DefaultValuesSoftCostCategories(dtProjectSoftCost)
        '------------------------------------------------------------------------------------------------
        Dim sqlProjectSoftCostItems As String
        sqlProjectSoftCostItems = "SELECT * FROM projectsoftcostitems" &
                                  " WHERE ProjectId=" & ProjectId
        LoadData(dsProjectSoftCost, dtProjectSoftCostItems, taProjectSoftCostItems, sqlProjectSoftCostItems, "ProjectSoftCostItems", True)
        '------------------------------------------------------------------------------------------------
        dsProjectSoftCost.Relations.Add("ProjectSoftCost_Items", dtProjectSoftCost.Columns("ProjectSoftCostId"), dtProjectSoftCostItems.Columns("ProjectSoftCostId"), True)
        dtProjectSoftCostItems.Columns("ProjectId").DefaultValue = ProjectId
        dtProjectSoftCostItems.Columns("ProjectSoftCostItemAmount").DefaultValue = 0
        DefaultValuesSoftCostCategories(dtProjectSoftCostItems)
    End Sub
    '----------------------------------------------------------------------------------------------------
    Public Sub RefreshSoftCostItems()
        dtProjectSoftCostItems.Clear()
        FillDatatable(dtProjectSoftCostItems, taProjectSoftCostItems, False)

    End Sub
    ''' <summary>
    ''' Zeroes the five category columns for new rows so the totals stay numeric; the constructor
    ''' applies it to both tables, so each must have these columns.
    ''' </summary>
    Public Sub DefaultValuesSoftCostCategories(ByRef dt As DataTable)
        dt.Columns("SoftCostLab").DefaultValue = 0
        dt.Columns("SoftCostEqp").DefaultValue = 0
        dt.Columns("SoftCostMat").DefaultValue = 0
        dt.Columns("SoftCostSub").DefaultValue = 0
        dt.Columns("SoftCostOth").DefaultValue = 0
    End Sub
    '------------------------------------------------------------------------------------------------
    Public Sub CalculateCostItemSoftCosts(drCostItem As DataRow)
        ' The cost item's parent pay item through the relation cmopayma_cmocosma.
        Dim PayItem As DataRow = drCostItem.GetParentRow("cmopayma_cmocosma")
        '------------------------------------------------------------------------------------------------
        'DIRECT COSTS 
        Dim CmoCosMaQ1 As Decimal = 0
        Dim CostUnit As Decimal = 0
        Dim CostLabor As Decimal = 0
        Dim CostEquipment As Decimal = 0
        Dim CostMaterial As Decimal = 0
        Dim CostSubcontract As Decimal = 0
        Dim CostOther As Decimal = 0
        ' Quantity, direct total and the five category costs are all read from the cost item row
        ' before the markup loop and stay fixed for every markup.
        CmoCosMaQ1 = CostModel.ValidateDecimal(drCostItem("CmoCosMaQ1"))
        CostUnit = CostModel.ValidateDecimal(drCostItem("DirectCostTotal"))
        CostLabor = CostModel.ValidateDecimal(drCostItem("CmoPayCostLab"))
        CostEquipment = CostModel.ValidateDecimal(drCostItem("CmoPayCostEqp"))
        CostMaterial = CostModel.ValidateDecimal(drCostItem("CmoPayCostMat"))
        CostSubcontract = CostModel.ValidateDecimal(drCostItem("CmoPayCostSub"))
        CostOther = CostModel.ValidateDecimal(drCostItem("CmoPayCostOth"))
        Dim SoftCostTotal As Decimal = 0
        Dim SoftCostLab As Decimal = 0
        Dim SoftCostEqp As Decimal = 0
        Dim SoftCostMat As Decimal = 0
        Dim SoftCostSub As Decimal = 0
        Dim SoftCostOth As Decimal = 0
        '------------------------------------------------------------------------------------------------
        Dim drSoftCostMarkups As DataRow()
        ' Only markups with ProjectSoftCostCalcType 4 are applied; with none, every soft-cost
        ' column below is written as 0 and the burdened total equals the direct total.
        drSoftCostMarkups = dtProjectSoftCost.Select("ProjectSoftCostCalcType=4")
        Dim TotalSoftCostItem As Decimal
        For Each drSoftCostMarkup As DataRow In drSoftCostMarkups
            ' The cost item's own CmoCosMaId is used as the item id, matching what
            ' CreateCostItemSoftCosts stores with item type 2 and what DeleteSoftCostItems joins
            ' on.
            Dim PayItemId As Integer = drCostItem("CmoCosMaId")
            Dim parProjectSoftCostItems(3) As Object
            parProjectSoftCostItems(0) = drSoftCostMarkup("ProjectSoftCostId")
            parProjectSoftCostItems(1) = ProjectId
            parProjectSoftCostItems(2) = PayItemId
            parProjectSoftCostItems(3) = 2
            Dim SoftCostBasisTotal As Decimal = 0
            ' ProjectSoftCostValue is a percentage, so 10 becomes a rate of 0.10.
            Dim SoftCostValue As Decimal = drSoftCostMarkup("ProjectSoftCostValue") / 100
            Dim SoftCostItemLab As Decimal = 0
            Dim SoftCostItemEqp As Decimal = 0
            Dim SoftCostItemMat As Decimal = 0
            Dim SoftCostItemSub As Decimal = 0
            Dim SoftCostItemOth As Decimal = 0
            Dim ThisSoftCostItem As Decimal = 0
            ' Each flag set on the markup adds that category's cost times the rate; for example,
            ' 10 percent with only labor 500 and equipment 200 flagged gives 50 and 20, and
            ' ThisSoftCostItem 70.
            If drSoftCostMarkup("ProjectSoftCostCalcBasisLabor") Then
                Dim CostLaborBasis As Decimal = CostLabor
                SoftCostBasisTotal += CostLaborBasis
                SoftCostItemLab = CostLaborBasis * SoftCostValue
            End If
            If drSoftCostMarkup("ProjectSoftCostCalcBasisEquip") Then
                Dim CostEquipBasis As Decimal = CostEquipment
                SoftCostBasisTotal += CostEquipBasis
                SoftCostItemEqp = CostEquipBasis * SoftCostValue
            End If
            If drSoftCostMarkup("ProjectSoftCostCalcBasisMaterial") Then
                Dim CostMatBasis As Decimal = CostMaterial
                SoftCostBasisTotal += CostMatBasis
                SoftCostItemMat = CostMatBasis * SoftCostValue
            End If
            If drSoftCostMarkup("ProjectSoftCostCalcBasisSubcontract") Then
                Dim CostSubBasis As Decimal = CostSubcontract
                SoftCostBasisTotal += CostSubBasis
                SoftCostItemSub = CostSubBasis * SoftCostValue
            End If
            If drSoftCostMarkup("ProjectSoftCostCalcBasisOther") Then
                Dim CostOtherBasis As Decimal = CostOther
                SoftCostBasisTotal += CostOtherBasis
                SoftCostItemOth = CostOtherBasis * SoftCostValue
            End If
            ' The category sums accumulate over all markups, so two markups both flagged for labor
            ' add both of their labor amounts.
            SoftCostLab += SoftCostItemLab
            SoftCostEqp += SoftCostItemEqp
            SoftCostMat += SoftCostItemMat
            SoftCostSub += SoftCostItemSub
            SoftCostOth += SoftCostItemOth
            ThisSoftCostItem = SoftCostItemLab + SoftCostItemEqp + SoftCostItemMat + SoftCostItemSub + SoftCostItemOth
            '------------------------------------------------------------------------------------------------
            TotalSoftCostItem = TotalSoftCostItem + ThisSoftCostItem
            If PayItem("CmoPayCostSource") = 1 Then

            End If

        Next
        '------------------------------------------------------------------------------------------------
        drCostItem("SoftCostAmount") = Math.Round(TotalSoftCostItem, 8)
        drCostItem("SoftCostLab") = Math.Round(SoftCostLab, 8)
        drCostItem("SoftCostEqp") = Math.Round(SoftCostEqp, 8)
        drCostItem("SoftCostMat") = Math.Round(SoftCostMat, 8)
        drCostItem("SoftCostSub") = Math.Round(SoftCostSub, 8)
        drCostItem("SoftCostOth") = Math.Round(SoftCostOth, 8)
        '------------------------------------------------------------------------------------------------
        Dim TotalCostUnitBurdened As Decimal = CostUnit + TotalSoftCostItem

        drCostItem("CmoCosTot") = (TotalCostUnitBurdened).ToString("n8")
        Dim CmoCosUp As Decimal

        Dim CostUnitBurdened As Decimal
        ' A zero burdened total writes 0 to both unit fields; otherwise a zero quantity keeps both
        ' unit values at 0 to avoid dividing by zero.
        If TotalCostUnitBurdened = 0 Then
            drCostItem("CmoCosUp") = 0
            drCostItem("DirectCostUnit") = 0
        Else
            If CmoCosMaQ1 = 0 Then
                CmoCosUp = 0
            Else
                ' With a total of 1070 and quantity 10, CmoCosUp is 107 and DirectCostUnit is 1000
                ' / 10 = 100.
                CmoCosUp = TotalCostUnitBurdened / CmoCosMaQ1
                CostUnitBurdened = CostUnit / CmoCosMaQ1
            End If

            drCostItem("CmoCosUp") = (CmoCosUp).ToString("n8")
            drCostItem("DirectCostUnit") = (CostUnitBurdened).ToString("n8")
        End If
        ' Saves item rows after each cost item, so a pay item with several cost items saves once
        ' per cost item and once more at its own end.
        UpdateSoftCostItems()
    End Sub
    ''' <summary>
    ''' Recalculates all child cost items first, then computes each calc-type-4 markup for the pay
    ''' item, writes one item row per markup and stores category totals and the overall amount on
    ''' the pay item row.
    ''' </summary>
    Public Sub CalculatePayItemSoftCost(drPayItem As DataRow)

        Dim PayQt As Decimal = 0
        Dim CostUnit As Decimal = 0
        Dim PayCostTotal As Decimal = 0
        Dim PayCostLab As Decimal = 0
        Dim PayCostEqp As Decimal = 0
        Dim PayCostMat As Decimal = 0
        Dim PayCostSub As Decimal = 0
        Dim PayCostOth As Decimal = 0
        Dim TotalSoftCostAmount As Decimal = 0
        ' Cost items are recalculated before the pay item sums, because the source-1 branch below
        ' totals their freshly written SoftCost columns.
        If drPayItem.GetChildRows("cmopayma_cmocosma").Count > 0 Then
            Dim drCostItems As DataRow() = drPayItem.GetChildRows("cmopayma_cmocosma")
            For Each drCostItem As DataRow In drCostItems
                CalculateCostItemSoftCosts(drCostItem)
            Next
        End If
        Dim PayItemSoftCostLab As Decimal = 0
        Dim PayItemSoftCostEqp As Decimal = 0
        Dim PayItemSoftCostMat As Decimal = 0
        Dim PayItemSoftCostSub As Decimal = 0
        Dim PayItemSoftCostOth As Decimal = 0
        Dim PayItemSoftCostAmount As Decimal = 0
        Dim PayTotalSoftCostLab As Decimal = 0
        Dim PayTotalSoftCostEqp As Decimal = 0
        Dim PayTotalSoftCostMat As Decimal = 0
        Dim PayTotalSoftCostSub As Decimal = 0
        Dim PayTotalSoftCostOth As Decimal = 0

        Dim PayItemId As Integer
        PayItemId = drPayItem("CmoPayId")
        parPayItemId.Value = PayItemId
        PayQt = drPayItem("CmoPayQt")
        CostUnit = drPayItem("CmoPayCostUp")
        PayCostTotal = drPayItem("CmoPayCostTot")
        PayCostLab = drPayItem("CmoPayCostLab")
        PayCostEqp = drPayItem("CmoPayCostEqp")
        PayCostMat = drPayItem("CmoPayCostMat")
        PayCostSub = drPayItem("CmoPayCostSub")
        PayCostOth = drPayItem("CmoPayCostOth")
        ' When the pay item's total cost is zero the markup loop is skipped, every total stays 0
        ' and the pay item's soft-cost columns are written as 0.
        If PayCostTotal <> 0 Then

            Dim drSoftCostMarkups As DataRow()
            drSoftCostMarkups = dtProjectSoftCost.Select("ProjectSoftCostCalcType=4")
            For Each drSoftCostMarkup As DataRow In drSoftCostMarkups
                '------------------------------------------------------------------------------------------------
                'LOAD PROJECT SOFT COST ITEMS ROW
                Dim parProjectSoftCostItems(3) As Object
                parProjectSoftCostItems(0) = drSoftCostMarkup("ProjectSoftCostId")
                parProjectSoftCostItems(1) = ProjectId
                parProjectSoftCostItems(2) = PayItemId
                parProjectSoftCostItems(3) = 1
                ' The key values must follow the table's primary key order: markup id, project id,
                ' pay item id, and item type 1 for pay item rows.
                Dim drProjectSoftCostItem As DataRow = dtProjectSoftCostItems.Rows.Find(parProjectSoftCostItems)



                '------------------------------------------------------------------------------------------------
                '           PRJIXERROR000004
                '   ValidateRowUpdate
                '++  8/4/22
                '------------------------------------------------------------------------------------------------
                'IF SOFT COST MARKUP SET TO CALC SUBTOTALS AND NO CARRY FORWARD/PROCESSING THEN ADD SOFT COST MARKUP DATAROW FOR SUBTOTAL MARKUP IF NOT EXISTS
                'THIS IS NECESSARY TO CORRECT AN ISSUE WHERE ROWS ARE NOT PRESENT IN A DATA TABLE (SUCH AS DTPROJECTSOFTCOSTITEMS) AND WHICH, WHEN READ BY A
                'LOOKUP FUNCTION (INCLUDING THE FIND FUNCTION), RETURN THE CORRECT DATASOURCE (DTPROJECTSOFTCOSTITEMS) BUT DO NOT INCLUDE ALL OF THE DATAROWS, 
                'SUCH AS THOSE ADDED AFTER THE INITIAL DATA SOURCE WAS BUILT
                Dim CreateSoftCostItems As Boolean = False
                ' A missing row is created only for markups with ProjectSoftCostCalcItem 1,
                ' otherwise that markup is skipped for this pay item; an existing row is always
                ' recalculated whatever that flag says.
                If IsNothing(drProjectSoftCostItem) Then
                    If drSoftCostMarkup("ProjectSoftCostCalcItem") = 1 Then
                        drProjectSoftCostItem = CreatePayItemSoftCosts(drSoftCostMarkup, drPayItem)
                        CreateSoftCostItems = True
                    End If
                Else
                    CreateSoftCostItems = True
                End If
                '------------------------------------------------------------------------------------------------
                If CreateSoftCostItems Then
                    '------------------------------------------------------------------------------------------------
                    Dim SoftCostBasisTotal As Decimal = 0
                    '------------------------------------------------------------------------------------------------
                    If drPayItem("CmoPayCostSource") = 1 Then
                        ' These sums take all markups stored on the pay item's cost items,
                        ' excluding cost items with CmoPaySt 3, and are assigned rather than
                        ' added, so every markup pass yields the same pay item totals.
                        PayTotalSoftCostLab = clsCostModel.DT_CmoCosMa.Compute("SUM(SoftCostLab)", "CmoPayId=" & PayItemId & " AND CmoPaySt<>3")
                        PayTotalSoftCostEqp = clsCostModel.DT_CmoCosMa.Compute("SUM(SoftCostEqp)", "CmoPayId=" & PayItemId & " AND CmoPaySt<>3")
                        PayTotalSoftCostMat = clsCostModel.DT_CmoCosMa.Compute("SUM(SoftCostMat)", "CmoPayId=" & PayItemId & " AND CmoPaySt<>3")
                        PayTotalSoftCostSub = clsCostModel.DT_CmoCosMa.Compute("SUM(SoftCostSub)", "CmoPayId=" & PayItemId & " AND CmoPaySt<>3")
                        PayTotalSoftCostOth = clsCostModel.DT_CmoCosMa.Compute("SUM(SoftCostOth)", "CmoPayId=" & PayItemId & " AND CmoPaySt<>3")
                        TotalSoftCostAmount = clsCostModel.DT_CmoCosMa.Compute("SUM(SoftCostAmount)", "CmoPayId=" & PayItemId & " AND CmoPaySt<>3")
                        ' The tasks' soft-cost columns hold every markup together, so this markup's item row
                        ' gets its own value on its bases of the same active tasks' costs.
                        Dim SoftCostValue As Decimal = drSoftCostMarkup("ProjectSoftCostValue") / 100
                        ' This markup's share is the matching direct cost summed over the same
                        ' active cost items times its rate, counted only for categories the markup
                        ' flags.
                        PayItemSoftCostLab = If(drSoftCostMarkup("ProjectSoftCostCalcBasisLabor"), clsCostModel.DT_CmoCosMa.Compute("SUM(CmoPayCostLab)", "CmoPayId=" & PayItemId & " AND CmoPaySt<>3") * SoftCostValue, 0)
                        PayItemSoftCostEqp = If(drSoftCostMarkup("ProjectSoftCostCalcBasisEquip"), clsCostModel.DT_CmoCosMa.Compute("SUM(CmoPayCostEqp)", "CmoPayId=" & PayItemId & " AND CmoPaySt<>3") * SoftCostValue, 0)
                        PayItemSoftCostMat = If(drSoftCostMarkup("ProjectSoftCostCalcBasisMaterial"), clsCostModel.DT_CmoCosMa.Compute("SUM(CmoPayCostMat)", "CmoPayId=" & PayItemId & " AND CmoPaySt<>3") * SoftCostValue, 0)
                        PayItemSoftCostSub = If(drSoftCostMarkup("ProjectSoftCostCalcBasisSubcontract"), clsCostModel.DT_CmoCosMa.Compute("SUM(CmoPayCostSub)", "CmoPayId=" & PayItemId & " AND CmoPaySt<>3") * SoftCostValue, 0)
                        PayItemSoftCostOth = If(drSoftCostMarkup("ProjectSoftCostCalcBasisOther"), clsCostModel.DT_CmoCosMa.Compute("SUM(CmoPayCostOth)", "CmoPayId=" & PayItemId & " AND CmoPaySt<>3") * SoftCostValue, 0)
                    Else
                        'SUM SOFT COST AMOUNT FROM SOFT COST MARKUP LINKED TO LABOR COSTS
                        Dim SoftCostValue As Decimal = drSoftCostMarkup("ProjectSoftCostValue") / 100
                        Dim SoftCostItemLab As Decimal = 0
                        Dim SoftCostItemEqp As Decimal = 0
                        Dim SoftCostItemMat As Decimal = 0
                        Dim SoftCostItemSub As Decimal = 0
                        Dim SoftCostItemOth As Decimal = 0
                        Dim ThisSoftCostItem As Decimal = 0
                        Dim ProjectSoftCostId As Integer = drProjectSoftCostItem("ProjectSoftCostId")
                        If drSoftCostMarkup("ProjectSoftCostCalcBasisLabor") Then
                            Dim CostLaborBasis As Decimal = PayCostLab
                            SoftCostBasisTotal += CostLaborBasis
                            SoftCostItemLab = CostLaborBasis * SoftCostValue
                        End If
                        If drSoftCostMarkup("ProjectSoftCostCalcBasisEquip") Then
                            Dim CostEquipBasis As Decimal = PayCostEqp
                            SoftCostBasisTotal += CostEquipBasis
                            SoftCostItemEqp = CostEquipBasis * SoftCostValue
                        End If
                        If drSoftCostMarkup("ProjectSoftCostCalcBasisMaterial") Then
                            Dim CostMatBasis As Decimal = PayCostMat
                            SoftCostBasisTotal += CostMatBasis
                            SoftCostItemMat = CostMatBasis * SoftCostValue
                        End If
                        If drSoftCostMarkup("ProjectSoftCostCalcBasisSubcontract") Then
                            Dim CostSubBasis As Decimal = Paycostsub
                            SoftCostBasisTotal += CostSubBasis
                            SoftCostItemSub = CostSubBasis * SoftCostValue
                        End If
                        If drSoftCostMarkup("ProjectSoftCostCalcBasisOther") Then
                            Dim CostOtherBasis As Decimal = PayCostOth
                            SoftCostBasisTotal += CostOtherBasis
                            SoftCostItemOth = CostOtherBasis * SoftCostValue
                        End If
                        ThisSoftCostItem = SoftCostItemLab + SoftCostItemEqp + SoftCostItemMat + SoftCostItemSub + SoftCostItemOth
                        drProjectSoftCostItem("ProjectSoftCostItemAmount") = Math.Round(ThisSoftCostItem, 8)
                        ' Unlike the source-1 branch, totals here accumulate across markups: with
                        ' 10 percent on labor only and 5 percent on all categories, labor 1000 and
                        ' equipment 400 give item rows of 100 and 70 and a pay item total of 170.
                        TotalSoftCostAmount += ThisSoftCostItem
                        PayItemSoftCostLab = SoftCostItemLab
                        PayItemSoftCostEqp = SoftCostItemEqp
                        PayItemSoftCostMat = SoftCostItemMat
                        PayItemSoftCostSub = SoftCostItemSub
                        PayItemSoftCostOth = SoftCostItemOth
                        PayTotalSoftCostLab += SoftCostItemLab
                        PayTotalSoftCostEqp += SoftCostItemEqp
                        PayTotalSoftCostMat += SoftCostItemMat
                        PayTotalSoftCostSub += SoftCostItemSub
                        PayTotalSoftCostOth += SoftCostItemOth
                    End If
                    ' The item row always holds this markup's own amounts, whichever branch
                    ' computed them.
                    PayItemSoftCostAmount = PayItemSoftCostLab + PayItemSoftCostEqp + PayItemSoftCostMat + PayItemSoftCostSub + PayItemSoftCostOth
                    drProjectSoftCostItem("ProjectSoftCostItemAmount") = Math.Round(PayItemSoftCostAmount, 8)
                    drProjectSoftCostItem("SoftCostLab") = Math.Round(PayItemSoftCostLab, 8)
                    drProjectSoftCostItem("SoftCostEqp") = Math.Round(PayItemSoftCostEqp, 8)
                    drProjectSoftCostItem("SoftCostMat") = Math.Round(PayItemSoftCostMat, 8)
                    drProjectSoftCostItem("SoftCostSub") = Math.Round(PayItemSoftCostSub, 8)
                    drProjectSoftCostItem("SoftCostOth") = Math.Round(PayItemSoftCostOth, 8)
                    '------------------------------------------------------------------------------------------------
                End If
            Next
        End If
        ' The pay item row receives the totals over all markups, not the last markup's values.
        PayItemSoftCostLab = PayTotalSoftCostLab
        PayItemSoftCostEqp = PayTotalSoftCostEqp
        PayItemSoftCostMat = PayTotalSoftCostMat
        PayItemSoftCostSub = PayTotalSoftCostSub
        PayItemSoftCostOth = PayTotalSoftCostOth
        PayItemSoftCostAmount = TotalSoftCostAmount
        drPayItem("SoftCostLab") = Math.Round(PayItemSoftCostLab, 8)
        drPayItem("SoftCostEqp") = Math.Round(PayItemSoftCostEqp, 8)
        drPayItem("SoftCostMat") = Math.Round(PayItemSoftCostMat, 8)
        drPayItem("SoftCostSub") = Math.Round(PayItemSoftCostSub, 8)
        drPayItem("SoftCostOth") = Math.Round(PayItemSoftCostOth, 8)
        drPayItem("PayItemSoftCostAmount") = Math.Round(PayItemSoftCostAmount, 8)
        UpdateSoftCostItems()
    End Sub
    ''' <summary>
    ''' Deletes item rows of this project whose item id no longer matches a cost item (type 2) or
    ''' pay item (type 1), then reloads the in-memory item table so it matches the database.
    ''' </summary>
    Public Sub DeleteSoftCostItems()
        Dim sqlCostItems As String = "DELETE sci FROM projectsoftcostItems sci" &
                                    " LEFT JOIN cmocosma c ON c.CmoCosMaId=sci.PayItemId " &
                                    " WHERE c.CmoCosMaId IS NULL AND sci.ProjectSoftCostItemType=2 AND sci.ProjectId=" & ProjectId
        Dim sqlPayItems As String = "DELETE sci FROM projectsoftcostItems sci" &
                                    " LEFT JOIN cmopayma p ON p.CmoPayId=sci.PayItemId" &
                                    " WHERE p.CmoPayId IS NULL AND sci.ProjectSoftCostItemType=1 " &
                                    " AND sci.ProjectId=" & ProjectId
        '------------------------------------------------------------------------------------------------
        Using cn As New MySqlConnection(csPrirolio)
            cn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand(sqlCostItems, cn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = sqlPayItems
            cmd.ExecuteNonQuery()
        End Using
        '------------------------------------------------------------------------------------------------
        RefreshSoftCostItems()
    End Sub
    ''' <summary>
    ''' Runs the soft-cost calculation for the project through CaltaBex and reloads only the markup
    ''' table; the item table is not refilled here.
    ''' </summary>
    Public Sub CalculateSoftCost()
        bidcrm.StartWaitForm("Calculating", "Soft Costs")
        Try
            CaltaBex.clsCostModel.ExecuteCalcSoftCosts(ProjectId)
            ' With OverwriteChanges set in the constructor, the refilled values replace any local
            ' edits to the same markup rows.
            FillDatatable(dtProjectSoftCost, taProjectSoftCost, False)
        Finally
            bidcrm.StopWaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Adds and returns a cost-item row (item type 2) for a markup with amount 0; its
    ''' ProjectSoftCostCalcType is taken from the markup's ProjectSoftCostType.
    ''' </summary>
    Public Function CreateCostItemSoftCosts(drProjectSoftCost As DataRow, drCostItem As DataRow)
        Dim PayItemId As Integer = drCostItem("CmoCosMaId")
        Dim ProjectSoftCostId As Integer = drProjectSoftCost("ProjectSoftCostId")
        Dim ProjectSoftCostType As Integer = drProjectSoftCost("ProjectSoftCostType")
        Dim drCostItemSoftCost As DataRow = dtProjectSoftCostItems.NewRow
        drCostItemSoftCost("ProjectSoftCostId") = ProjectSoftCostId
        drCostItemSoftCost("ProjectId") = ProjectId
        drCostItemSoftCost("PayItemId") = PayItemId
        drCostItemSoftCost("ProjectSoftCostItemAmount") = 0
        drCostItemSoftCost("ProjectSoftCostCalcType") = ProjectSoftCostType
        drCostItemSoftCost("ProjectSoftCostItemType") = 2
        ' Adding a row whose four key values already exist, or whose markup id is not in
        ' dtProjectSoftCost, raises a constraint error.
        dtProjectSoftCostItems.Rows.Add(drCostItemSoftCost)
        Return drCostItemSoftCost
    End Function
    ''' <summary>
    ''' Adds and returns a pay-item row (item type 1) for a markup with amount 0; the row is only in
    ''' memory until UpdateSoftCostItems saves it.
    ''' </summary>
    Public Function CreatePayItemSoftCosts(drProjectSoftCost As DataRow, drPayItem As DataRow)
        Dim PayItemId As Integer = drPayItem("CmoPayId")
        Dim ProjectSoftCostId As Integer = drProjectSoftCost("ProjectSoftCostId")
        Dim ProjectSoftCostType As Integer = drProjectSoftCost("ProjectSoftCostType")
        Dim drPayItemSoftCost As DataRow = dtProjectSoftCostItems.NewRow
        drPayItemSoftCost("ProjectSoftCostId") = ProjectSoftCostId
        drPayItemSoftCost("ProjectId") = ProjectId
        drPayItemSoftCost("PayItemId") = PayItemId
        drPayItemSoftCost("ProjectSoftCostItemAmount") = 0
        drPayItemSoftCost("ProjectSoftCostCalcType") = ProjectSoftCostType
        drPayItemSoftCost("ProjectSoftCostItemType") = 1
        dtProjectSoftCostItems.Rows.Add(drPayItemSoftCost)
        Return drPayItemSoftCost
    End Function
    ''' <summary>
    ''' Writes pending item-row changes through the adapter; both calculation methods call it as
    ''' their last step.
    ''' </summary>
    Public Sub UpdateSoftCostItems()
        UpdateDatatable(dtProjectSoftCostItems, taProjectSoftCostItems, "")
    End Sub
    ''' <summary>
    ''' Writes pending markup-row changes through the adapter; no calculation method here calls it.
    ''' </summary>
    Public Sub UpdateSoftCosts()
        UpdateDatatable(dtProjectSoftCost, taProjectSoftCost, "")
    End Sub
End Class
