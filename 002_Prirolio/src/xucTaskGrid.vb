''' <summary>
''' Holds three public string fields, each starting as Nothing until set.
''' </summary>
Public Class xucTaskGrid
    Public Project As String
    Public ChangeOrder As String
    Public PayItem As String
End Class
