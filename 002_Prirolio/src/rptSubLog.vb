' Before printing, loads the rptsublog rows for project prjNu as the report's data and attaches
' two header subreports.
Imports MySqlConnector
Imports DevExpress.XtraReports.UI

Public Class rptSubLog
    Public prjNu As Integer

    Private Sub rptSubLog_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.BeforePrint

        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter
        ' Set prjNu before printing, since at its default 0 the filter becomes PrjMaId=0.
        Dim strSql As String = "SELECT * FROM rptsublog WHERE PrjMaId=" & prjNu
        LoadDataSimple(dt, da, strSql, "subma")
        Me.DataSource = dt
        Me.srtAlvariaHdr.ReportSource = GetPrirolioHeaderReport()
        Me.srtHdrPrjMgr.ReportSource = PrjHdrReport(prjNu)


    End Sub

End Class
