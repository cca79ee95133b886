' Declares class rptPrjStdFtr, adding no members here, with DevExpress XtraReports UI types
' imported.
Imports DevExpress.XtraReports.UI

Public Class rptPrjStdFtr
End Class
