''' <summary>
''' Declares a public class with no members, adding no state or behavior.
''' </summary>
Public Class rptPrjPhBudget

End Class
