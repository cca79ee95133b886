''' <summary>
''' Request for information: the caller fills the labels from the RFI row and sets the header and
''' footer sub-reports.
''' </summary>
Public Class rptMangRfi

End Class
