''' <summary>
''' Declares a form class that adds no members, handlers or behaviour of its own.
''' </summary>
Public Class diaCustomMessagBox
End Class
