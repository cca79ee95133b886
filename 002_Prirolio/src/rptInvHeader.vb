''' <summary>
''' Invoice header (number, dates, contract and invoice totals) from the v_invoices rows the caller
''' hands as DataSource (one row per invoice line, so the header prints once).
''' </summary>
Public Class rptInvHeader

End Class
