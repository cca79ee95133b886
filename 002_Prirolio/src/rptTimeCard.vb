''' <summary>
''' Hours booked by the employee in parResource (resourceactual), one line per entry.
''' </summary>
Public Class rptTimeCard
    Public Sub New()
        InitializeComponent()
        ' Callers that set no connection still query the report connection.
        SqlDataSource1.ConnectionParameters = connParReports
    End Sub
End Class
