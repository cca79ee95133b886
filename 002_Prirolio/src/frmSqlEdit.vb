''' <summary>
''' An empty form class that adds no members or handlers.
''' </summary>
Public Class frmSqlEdit

End Class
