''' <summary>
''' Prints the pay items of one record chosen by corId, grouped by phase with a subtotal for each
''' phase and a grand total. Each time printing starts, the query reruns into the same DataSet and
''' DataTable, which the report and its labels read from. The group field, sorting, bindings and
''' summaries are added only on the first print, guarded by layoutDone, so printing again does not
''' stack them a second time.
''' </summary>
Public Class rptCorPayItems
    ''' <summary>
    ''' Must be set before printing, since it filters the rows by CorMaId.
    ''' </summary>
    Public corId As Integer
    Dim sqlCmoPayItems As String
    Dim DS_CmoPayItems As New DataSet
    Dim DT_CmoPayItems As New DataTable
    Dim TA_CmoPayItems As New MySqlConnector.MySqlDataAdapter
    Dim layoutDone As Boolean
    Private Sub rptCorPayItems_BeforePrint(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.BeforePrint
        ' The left outer join keeps pay items whose CmoPaySuId matches no phase, and their phase
        ' columns come back empty.
        sqlCmoPayItems = "SELECT CmoPayNo, CmoPayCl, CmoPayDe, CmoPayQt, CmoPayUm, CmoPayUp, CmoPayTot, CmoPaySuId," _
            + " prjph.PrjPhDe, prjph.PrjPhSort FROM cmopayma LEFT OUTER JOIN prjph ON cmopayma.CmoPaySuId = prjph.PrjPhId" _
            + " WHERE CorMaId='" & corId & "' ORDER BY CmoPayNo"
        devart_mysql.LoadData(DS_CmoPayItems, DT_CmoPayItems, TA_CmoPayItems, sqlCmoPayItems, "cmopayma", True)
        DataSource = DS_CmoPayItems
        DataMember = "cmopayma"

        If Not layoutDone Then
            layoutDone = True
            Dim GF As New DevExpress.XtraReports.UI.GroupField()
            ' Groups are formed on CmoPaySuId but ordered ascending by PrjPhSort from the joined
            ' phase row, not by the grouping key.
            Me.hdrPhase.SortingSummary.FieldName = "PrjPhSort"
            Me.hdrPhase.SortingSummary.Enabled = True
            Me.hdrPhase.SortingSummary.SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending
            hdrPhase.KeepTogether = True
            GF.FieldName = "CmoPaySuId"
            hdrPhase.GroupFields.Add(GF)

            Me.lblPhaseDesc.DataBindings.Add("Text", DT_CmoPayItems, "PrjPhDe")
            Me.lblPhaseTotal.DataBindings.Add("Text", DT_CmoPayItems, "CmoPayTot", "{0:c2}")

            Dim xrSum As New DevExpress.XtraReports.UI.XRSummary()
            xrSum.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            ' Resets for each phase group, so this total covers only that phase's items.
            xrSum.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
            xrSum.IgnoreNullValues = True
            xrSum.FormatString = "{0:c2}"
            lblPhaseTotal.Summary = xrSum

            Me.lblPayNumber.DataBindings.Add("Text", DT_CmoPayItems, "CmoPayNo")
            Me.lblPayClient.DataBindings.Add("Text", DT_CmoPayItems, "CmoPayCl")
            Me.lblPayDesc.DataBindings.Add("Text", DT_CmoPayItems, "CmoPayDe")
            Me.lblPayQty.DataBindings.Add("Text", DT_CmoPayItems, "CmoPayQt", "{0:n2}")
            Me.lblPayUm.DataBindings.Add("Text", DT_CmoPayItems, "CmoPayUm")
            Me.lblPayUnit.DataBindings.Add("Text", DT_CmoPayItems, "CmoPayUp", "{0:c2}")
            Me.lblPayTotal.DataBindings.Add("Text", DT_CmoPayItems, "CmoPayTot", "{0:c2}")
            Me.lblPrjTotal.DataBindings.Add("Text", DT_CmoPayItems, "CmoPayTot", "{0:c2}")

            Dim xrSum1 As New DevExpress.XtraReports.UI.XRSummary()
            xrSum1.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            ' Accumulates across the whole report, unlike the per-phase sum above.
            xrSum1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
            xrSum1.IgnoreNullValues = True
            xrSum1.FormatString = "{0:c2}"
            lblPrjTotal.Summary = xrSum1
        End If
    End Sub
End Class
