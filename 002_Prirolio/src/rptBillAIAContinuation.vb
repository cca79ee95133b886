''' <summary>
''' AIA continuation sheet: the project's pay items (parPrj) with scheduled value, completed
''' work, balance and retainage.
''' </summary>
Public Class rptBillAIAContinuation
    Public Sub New()
        InitializeComponent()
        SqlDataSource1.ConnectionParameters = connParReports
    End Sub
End Class
