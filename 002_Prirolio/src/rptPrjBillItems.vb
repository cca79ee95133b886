''' <summary>
''' The invoice: its lines (SqlDataSource1) and totals (SqlDataSource2) for InvoiceId, under the
''' company, project and invoice headers.
''' </summary>
Public Class rptPrjBillItems

End Class
