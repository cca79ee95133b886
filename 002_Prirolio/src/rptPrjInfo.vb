''' <summary>
''' Project information sheet; the caller hands the vwprjinfo row as DataSource.
''' </summary>
Public Class rptPrjInfo

End Class
