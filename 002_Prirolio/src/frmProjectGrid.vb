''' <summary>
''' Empty class whose body defines no members or behavior.
''' </summary>
Public Class frmProjectGrid

End Class
