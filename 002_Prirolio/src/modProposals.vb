''' <summary>
''' Computes the next number within a scope type from the rows of a DataTable.
''' </summary>
Module modProposals
    Public Function NextScopeNumber(dt As DataTable, field As String, ScopeType As Integer, filterField As String)
        Dim MaxOf As Integer = 0
        If ScopeType = 0 Then

        End If
        If dt.Rows.Count = 0 Then
            MaxOf = 0
        Else

            ' An empty table or no rows matching the filter yields 1; a matching maximum of 7
            ' yields 8.
            If IsDBNull(dt.Compute("Max(" & field & ")", filterField & "=" & ScopeType)) Then Else MaxOf = dt.Compute("Max(" & field & ")", filterField & "=" & ScopeType)
        End If
        Dim NextScope As Integer = MaxOf + 1
        Return NextScope
    End Function
End Module
