' Report class whose only handler, XrLabel32_BeforePrint, has an empty body.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports CaltaBex

Public Class rptPrjBill

    ''' <summary>
    ''' Leaves e.Cancel unchanged, so calling it has no effect.
    ''' </summary>
    Private Sub XrLabel32_BeforePrint(sender As Object, e As ComponentModel.CancelEventArgs)

    End Sub

End Class
