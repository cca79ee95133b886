''' <summary>
''' Defines a public class that declares no fields, properties or methods.
''' </summary>
Public Class rptCorLog

End Class
