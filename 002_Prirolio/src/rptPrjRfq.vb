''' <summary>
''' Before each print, builds a fresh rptPrjStdFtr footer captioned "RFQ for: " plus lblRfqDesc,
''' then assigns it as rptAlvariaFtr's source.
''' </summary>
Public Class rptPrjRfq

    Private Sub rptPrjRfq_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.BeforePrint
        Dim rpt = New rptPrjStdFtr
        rpt.lblFtrDocDesc.Text = "RFQ for: " & lblRfqDesc.Text
        rptAlvariaFtr.ReportSource = rpt
    End Sub
End Class
