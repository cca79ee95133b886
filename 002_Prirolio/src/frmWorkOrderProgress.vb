''' <summary>
''' Declares the work order progress form class with an empty body.
''' </summary>
Public Class frmWorkOrderProgress

End Class
