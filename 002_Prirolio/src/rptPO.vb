''' <summary>
''' Declares the public class rptPO and adds no members in this declaration.
''' </summary>
Public Class rptPO

End Class
