''' <summary>
''' Bid results of the project whose header the caller sets in rptPrjHdr.
''' </summary>
Public Class rptPrjBidRes
    Public Sub New()
        InitializeComponent()
        SqlDataSource1.ConnectionParameters = connParReports
    End Sub

    Private Sub rptPrjBidRes_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.BeforePrint
        ' The caller names the project only through the header sub-report.
        Dim hdr As rptPrjHdr = TryCast(rptPrjHdr.ReportSource, rptPrjHdr)
        If hdr IsNot Nothing Then Project.Value = hdr.Project.Value
    End Sub
End Class
