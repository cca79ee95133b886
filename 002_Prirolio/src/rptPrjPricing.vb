''' <summary>
''' Pricing summary of the project in prjNu (a sub-report); it queries the report connection,
''' since its callers set only prjNu.
''' </summary>
Public Class rptPrjPricing
    Public Sub New()
        InitializeComponent()
        SqlDataSource1.ConnectionParameters = connParReports
    End Sub
End Class
