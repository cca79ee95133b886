Imports MySqlConnector

''' <summary>
''' Process diagram: each process (prcma) with its steps (prcsteps) in step order.
''' </summary>
Public Class frmPrcDiagram
    ''' <summary>
    ''' Reads every process and every step in two queries, then groups the steps under their process
    ''' in memory.
    ''' </summary>
    Private Sub frmPrcDiagram_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dtPrc As New DataTable, taPrc As New MySqlDataAdapter
        Dim dtSteps As New DataTable, taSteps As New MySqlDataAdapter
        LoadDataTable(dtPrc, taPrc, "SELECT * FROM prcma ORDER BY PrjMaId, PrcMaCode", True)
        LoadDataTable(dtSteps, taSteps, "SELECT * FROM prcsteps ORDER BY PrcStepSeq", True)
        ' BeginUpdate holds redraws until EndUpdate, so the tree repaints once after all nodes are
        ' added.
        trvProcess.BeginUpdate()
        trvProcess.Nodes.Clear()
        For Each prc As DataRow In dtPrc.Rows
            Dim node As TreeNode = trvProcess.Nodes.Add(prc("PrcMaCode") & " " & prc("PrcMaDesc"))
            ' Select filters by PrcMaId and sorts by PrcStepSeq, e.g. steps stored as seq 2 then 1
            ' list as "1. …" then "2. …".
            For Each stp As DataRow In dtSteps.Select("PrcMaId=" & prc("PrcMaId"), "PrcStepSeq")
                node.Nodes.Add(stp("PrcStepSeq") & ". " & stp("PrcStepCode") & " " & stp("PrcStepDesc"))
            Next
        Next
        trvProcess.ExpandAll()
        trvProcess.EndUpdate()
    End Sub
End Class
