' Stand-in for DevExpress (DevExpress.Data.DataController): only what the project's files use.
' A grid view's data controller; the grid part returns a subclass that knows its rows.
Namespace DevExpress.Data
    Public Class DataController
        ' The child rows of a master row's relation (Nothing when unknown).
        Public Overridable Function GetDetailList(controllerRow As Integer, relationIndex As Integer) As IList
            Return Nothing
        End Function
    End Class
End Namespace
