Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports MySqlConnector

''' <summary>
''' Cost report: pay items, their cost items and resources with the cost split. rptType "Project"
''' lists every pay item of curProject, "Pay Item" only payItem. The rows are read when printing.
''' </summary>
Partial Public Class rptPayCosRes
    ''' <summary>
    ''' Only the exact value "Pay Item" narrows the rows to payItem; any other value, "Project"
    ''' included, lists every pay item of curProject.
    ''' </summary>
    Public rptType As String
    Public curProject As Integer
    Public payItem As Integer

    Public Sub New()
        InitializeComponent()
        ' Grouping on both the number and the id keeps two pay items that share a number in
        ' separate groups.
        hdrPayItems.GroupFields.Add(New GroupField("CmoPayNo"))
        hdrPayItems.GroupFields.Add(New GroupField("CmoPayId"))
    End Sub

    Private Sub rptPayCosRes_BeforePrint(sender As Object, e As CancelEventArgs) Handles Me.BeforePrint
        ' The inner join drops pay items that have no cost items. The left joins keep a cost item
        ' with no resources as one row with empty resource columns, and a cost item with several
        ' resources repeats its columns on each resource row.
        Dim sql As String = "SELECT p.CmoPayId, p.CmoPayNo, p.CmoPayCl, p.CmoPayDe, p.CmoPayQt, p.CmoPayUm, p.CmoPayCostLabHr, p.CmoPayCostLab, p.CmoPayCostMat, p.CmoPayCostEqp, p.CmoPayCostSub, p.CmoPayCostOth, p.CmoPayCostUp, p.CmoPayCostTot," &
            " c.CmoCosMaId, c.CmoCosMaDe, l.CmoCosLibCc, c.CmoCosMaQ1, c.CmoCosMaQ1Um, c.CmoCosMaHr, c.CmoCosMHQty, c.CmoCosQtyMH, c.CmoCosResLabHr, c.CmoCosResLab, c.CmoCosResMat, c.CmoCosResEqp, c.CmoCosResSub, c.CmoCosResOth, c.CmoCosTot, c.CmoCosUp," &
            " li.CmoResLiId, li.CmoResLiDe, r.CmoResQty, r.CmoResUm, r.CmoResRate, r.CmoResTotal" &
            " FROM cmopayma p INNER JOIN cmocosma c ON c.CmoPayId = p.CmoPayId LEFT JOIN cmocoslib l ON l.CmoCosLibId = c.CmoCosLibId" &
            " LEFT JOIN cmoresma r ON r.CmoCosMaId = c.CmoCosMaId LEFT JOIN cmoresli li ON li.CmoResLiUi = r.CmoResLiId" &
            " WHERE p.PrjMaId = @Project AND (@PayItem = 0 OR p.CmoPayId = @PayItem) ORDER BY p.CmoPayNo, l.CmoCosLibCc, c.CmoCosMaId"
        Dim dt As New DataTable
        Dim ta As New MySqlDataAdapter
        Using cn As New MySqlConnection(csPrirolio)
            cn.Open()
            Dim cmd As New MySqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@Project", curProject)
            ' Sending 0 turns off the pay-item test in the WHERE clause, so a "Pay Item" report
            ' with payItem left at 0 lists the whole project.
            cmd.Parameters.AddWithValue("@PayItem", If(rptType = "Pay Item", payItem, 0))
            ta.SelectCommand = cmd
            ta.Fill(dt)
        End Using
        DataSource = dt
    End Sub
End Class
