Imports DevExpress.XtraReports.UI

Partial Class rptPrjBillAIA
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrLabel67 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel68 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel70 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents parInvoice As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLabel52 As XRLabel
    Friend WithEvents XrLabel51 As XRLabel
    Friend WithEvents XrLabel50 As XRLabel
    Friend WithEvents XrLabel41 As XRLabel
    Friend WithEvents XrLabel40 As XRLabel
    Friend WithEvents XrLabel35 As XRLabel
    Friend WithEvents XrLabel34 As XRLabel
    Friend WithEvents XrLabel33 As XRLabel
    Friend WithEvents XrLabel32 As XRLabel
    Friend WithEvents XrLabel31 As XRLabel
    Friend WithEvents XrLabel53 As XRLabel
    Friend WithEvents XrLabel71 As XRLabel
    Friend WithEvents XrTableCell14 As XRTableCell
    Friend WithEvents XrLabel72 As XRLabel
    Friend WithEvents XrLabel73 As XRLabel
    Friend WithEvents XrLabel74 As XRLabel
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents XrSubreport1 As XRSubreport
    Friend WithEvents XrLabel75 As XRLabel
    Friend WithEvents XrPageInfo1 As XRPageInfo
    Friend WithEvents XrLabel77 As XRLabel
    Friend WithEvents XrPageInfo2 As XRPageInfo
    Friend WithEvents XrPageInfo5 As XRPageInfo
    Friend WithEvents XrLabel78 As XRLabel
    Friend WithEvents XrPageInfo6 As XRPageInfo
End Class
