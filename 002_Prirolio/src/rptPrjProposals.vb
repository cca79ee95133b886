' Report class whose BeforePrint handler runs before printing but takes no action.
Imports DevExpress.XtraReports.UI

Public Class rptPrjProposals

    Private Sub rptPrjProposals_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.BeforePrint

    End Sub
End Class
