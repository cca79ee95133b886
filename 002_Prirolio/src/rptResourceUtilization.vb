''' <summary>
''' Quantity, hours and cost of each resource of the project by trade and resource type; the caller
''' hands the v_resourceutilization rows as DataSource.
''' </summary>
Public Class rptResourceUtilization

End Class
