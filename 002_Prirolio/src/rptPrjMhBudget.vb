''' <summary>
''' Declares a public class with no fields, methods or behavior.
''' </summary>
Public Class rptPrjMhBudget

End Class
