''' <summary>
''' Supplies the shared header report from modReports to this report's header subreport.
''' </summary>
Public Class rptAssetItInfoList

    ''' <summary>
    ''' Runs on every print, so the header source is reassigned before each rendering.
    ''' </summary>
    Private Sub rptAssetItInfoList_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.BeforePrint

        ' reload system header
        Me.rptAlvariaSysHdr.ReportSource = modReports.GetPrirolioHeaderReport

    End Sub


End Class
