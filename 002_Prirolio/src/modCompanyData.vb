' Gives new rows of a resource cost table starting values: zero costs, fuel type 1, not owned,
' unit "EA", the current company, and the current user in both the CrBy and MoBy columns.
Imports DevExpress.Data.Linq.Helpers
Module modCompanyData

    Public Sub DefaultLibResourceValues(ByVal dt As Object)
        ' dt is typed Object, so these Columns calls bind late. Each named column must exist in
        ' the table, or the call fails at run time.
        With dt
            .Columns("CmoResLiEqpOwnCost").DefaultValue = 0
            .Columns("CmoResLiEqpMaintCost").DefaultValue = 0
            .Columns("CmoResLiEqpWearCost").DefaultValue = 0
            .Columns("CmoResLiEqpRepCost").DefaultValue = 0
            .Columns("CmoResLiEqpFuelCons").DefaultValue = 0
            .Columns("CmoResLiEqpFuelType").DefaultValue = 1
            .Columns("CmoResLiEqpOwned").DefaultValue = False
            .Columns("CmoResLiUm").DefaultValue = "EA"
            .Columns("CmoResLiBr").DefaultValue = 0.0
            .Columns("CmoCostLibAddCoId").DefaultValue = curCompany
            .Columns("AlvariaCrBy").DefaultValue = curUser
            .Columns("AlvariaMoBy").DefaultValue = curUser
        End With
    End Sub

End Module
