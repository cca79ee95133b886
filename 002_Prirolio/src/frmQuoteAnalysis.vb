' Shows a pivot-grid analysis of the quotes for one RFQ and lets the user award one of them.
' Callers set RfqType, CurRfqId, drRfq and CostModel before the form loads. Clicking a cell stores
' that quote's id; Award looks it up in the cost model's quote table, passes it to AwardQuote and
' reloads the grid.
Imports DevExpress.Export
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraPivotGrid
Imports CaltaBex

Public Class frmQuoteAnalysis
    Public CostModel As frmPrjCmo
    Private dtRfqQuoteAnalysis As New DataTable
    Private taRfqQuoteAnalysis As New MySqlConnector.MySqlDataAdapter

    Public drRfq As DataRow
    Public CurRfqId As Integer
    Public SelectedRfqMaCnId As Integer
    Public drRfqMaCn As DataRow
    Public RfqType As Integer


    Private Sub frmQuoteAnalysis_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim strSql As String = ""
        ' Only types 3 and 2 choose a view; any other value leaves strSql empty.
        Select Case RfqType
            Case 3
                strSql = "SELECT * FROM vwrfqquoteanalysis WHERE RfqMaId=" & CurRfqId
            Case 2
                strSql = "SELECT * FROM vwrfqquoteanalysispaycost WHERE RfqMaId=" & CurRfqId
        End Select
        ' Refresh and Award later refill through this same table and adapter.
        MySqlConnections.LoadDataSimple(dtRfqQuoteAnalysis, taRfqQuoteAnalysis, strSql, "vwrfqquoteanalysis")
        pvgQuoteAnalysis.DataSource = dtRfqQuoteAnalysis

    End Sub

    Private Sub btnShowTrade_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowTrade.ItemClick
        ' The caption is the toggle's only state. AreaIndex 0 puts the trade field first in its
        ' area.
        If e.Item.Caption = "Show Trade" Then
            pvgTrade.Visible = True
            pvgTrade.AreaIndex = 0
            e.Item.Caption = "Hide Trade"
        Else
            pvgTrade.Visible = False
            pvgTrade.AreaIndex = 0
            e.Item.Caption = "Show Trade"
        End If

    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        FillDatatable(dtRfqQuoteAnalysis, taRfqQuoteAnalysis, True)
    End Sub

    Private Sub btnViewQuote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewQuote.ItemClick

    End Sub

    Private Sub pvgQuoteAnalysis_CellClick(sender As Object, e As PivotCellEventArgs) Handles pvgQuoteAnalysis.CellClick

        Dim columnFields As PivotGridField() = e.GetColumnFields()

        ' A failed read disables the Award button so the previous selection cannot be awarded.
        Try
            'Get the rfc id of the quote that is clicked
            SelectedRfqMaCnId = e.GetFieldValue(pgfRfqMaCnId)

            'Enable the Award button
            btnAward.Enabled = True
        Catch ex As Exception
            btnAward.Enabled = False
        End Try
    End Sub

    Private Sub btnAward_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAward.ItemClick

        ' Rows.Find searches on dtPrjRfqCn's primary key, using the id from the last cell click.
        ' This local variable hides the public field of the same name.
        Dim drRfqMaCn As DataRow = CostModel.clsCostModel.dtPrjRfqCn.Rows.Find(SelectedRfqMaCnId)
        CostModel.AwardQuote(drRfq, drRfqMaCn)
        ' Reloads the grid so the award just made shows up.
        FillDatatable(dtRfqQuoteAnalysis, taRfqQuoteAnalysis, True)

    End Sub

    Private Sub pvgQuoteAnalysis_Click(sender As Object, e As EventArgs) Handles pvgQuoteAnalysis.Click

    End Sub
End Class
