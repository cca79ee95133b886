''' <summary>
''' Labor and equipment hours of the project's pay items by phase and trade; the caller hands the
''' v_rptpayitems rows as DataSource and sets both header sub-reports.
''' </summary>
Public Class rptPayItemHours

End Class
