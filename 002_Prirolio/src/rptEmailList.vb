''' <summary>
''' Declares a public class that adds no members or behaviour.
''' </summary>
Public Class rptEmailList

End Class
