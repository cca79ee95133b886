''' <summary>
''' Declares the form class with an empty body, so it adds no fields, handlers or methods of its
''' own.
''' </summary>
Public Class frmEditWorkTask

End Class
