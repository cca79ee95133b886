' Before printing, binds the report to the pay-items table and, once per report instance, builds
' its grouping, field bindings and sums. Rows are grouped first by PrjPhIncTot in descending
' order, then by CmoPaySuId. Each phase header shows the phase description and a summed phase
' total, detail rows show each pay item, and a further label sums CmoPayTot.
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports MySqlConnector

Public Class rptCmoPayItems
    Public prjNubmer As Integer
    Public woId As Integer = 0
    ''' <summary>
    ''' The report's data source and every label binding point at this table, so it must be filled
    ''' before printing.
    ''' </summary>
    Public dtCmoPayItems As New DataTable
    Public taCmoPayItems As MySqlDataAdapter
    Public PayItemsInc As Boolean
    Public sqlCmoPayItems As String
    ''' <summary>
    ''' Keeps repeated BeforePrint runs from adding a second set of group fields and bindings.
    ''' </summary>
    Private layoutDone As Boolean
    Private Sub rptCmoPayItems_BeforePrint(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.BeforePrint
        If PayItemsInc Then


        Else


        End If

        Me.DataSource = dtCmoPayItems
        Me.DataMember = "cmopayma"

        If Not layoutDone Then
            layoutDone = True
            Dim _phase As New DevExpress.XtraReports.UI.GroupField
            Dim _included As New DevExpress.XtraReports.UI.GroupField


            _included.FieldName = "PrjPhIncTot"
            _included.SortOrder = XRColumnSortOrder.Descending

            hdrIncluded.GroupFields().Add(_included)

            hdrPhase.KeepTogether = True
            _phase.FieldName = "CmoPaySuId"
            hdrPhase.GroupFields().Add(_phase)

            'Group Header Name (or Phase ID).
            Me.lblPhaseDesc.DataBindings.Add("Text", dtCmoPayItems, "PrjPhDe")

            'Group Phase Total.
            Me.lblPhaseTotal.DataBindings.Add("Text", dtCmoPayItems, "CmoPayTot", "{0:c2}")
            ' Running is Group, so the sum restarts for each phase and totals only that phase's
            ' CmoPayTot values.
            lblPhaseTotal.Summary = New XRSummary With {.Func = SummaryFunc.Sum, .Running = SummaryRunning.Group, .IgnoreNullValues = True, .FormatString = "{0:c2}"}


            'Details

            'Pay Number.
            Me.lblPayNumber.DataBindings.Add("Text", dtCmoPayItems, "CmoPayNo")
            'Pay Description.
            Me.lblPayDesc.DataBindings.Add("Text", dtCmoPayItems, "CmoPayDe")

            'Pay Qty.
            Me.lblPayQty.DataBindings.Add("Text", dtCmoPayItems, "CmoPayQt", "{0:n2}")
            'Pay UM.
            Me.lblPayUm.DataBindings.Add("Text", dtCmoPayItems, "CmoPayUm")
            'Pay Unit.
            Me.lblPayUnit.DataBindings.Add("Text", dtCmoPayItems, "CmoPayUp", "{0:c2}")
            'Pay Total.
            Me.lblPayTotal.DataBindings.Add("Text", dtCmoPayItems, "CmoPayTot", "{0:c2}")


            ' GrandTotal.
            Me.lblPrjTotal.DataBindings.Add("Text", dtCmoPayItems, "CmoPayTot", "{0:c2}")
            ' Also runs per group, so this sum restarts with each group of the band that holds
            ' lblPrjTotal rather than spanning the whole report.
            lblPrjTotal.Summary = New XRSummary With {.Func = SummaryFunc.Sum, .Running = SummaryRunning.Group, .IgnoreNullValues = True, .FormatString = "{0:c2}"}
        End If


    End Sub
End Class
