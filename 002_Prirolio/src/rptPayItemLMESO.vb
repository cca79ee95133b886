''' <summary>
''' Labor, material, equipment, sub and other cost of the project's pay items by phase and trade;
''' the caller hands the v_rptpayitems rows as DataSource, sets prjNu and the pricing sub-report.
''' </summary>
Public Class rptPayItemLMESO

End Class
