Partial Module bidcrm
    ''' <summary>Ids of the support team's resources in the operations database (issma.IssMaRes).</summary>
    Public Class idTyAmbitus
        Public Class KT5
            Public Enum idResource
                Ken = 1
            End Enum
        End Class
    End Class
End Module
