' Loads one work order row from corma by its id and hands the row, its project number and the
' loaded table to a work order info control. A private routine adds that order's issues and issue
' items with status 0 to the same dataset, relates them on IssMaId and sets column defaults for
' new rows. That routine relies on woId and prjNu having been set by the constructor.
Imports CaltaBex
Imports Prirolio.modPrjSubs

Public Class clsWorkOrders
    Public ds_Wo As New DataSet
    Public dt_Wo As New DataTable
    Public ta_Wo As New MySqlConnector.MySqlDataAdapter
    Public sqlWo As String
    Public woInfo As xucWorkOrderInfo
    Public dr_wo As DataRow
    Public clsCostModel As ClsPrjCmo
    Public prjNu As Object, prjDirectory, prjDirectoryWorkOrder As String
    Public woId, status
    Public dt_Wo_Sc As New DataTable
    Public ta_Wo_Sc As New MySqlConnector.MySqlDataAdapter
    Public dt_Wo_Exc As New DataTable
    Public ta_Wo_Exc As New MySqlConnector.MySqlDataAdapter
    Public dt_wo_issues As New DataTable
    Public ta_wo_issues As New MySqlConnector.MySqlDataAdapter
    Public dt_wo_issue_items As New DataTable
    Public ta_wo_issue_items As New MySqlConnector.MySqlDataAdapter
    Public Sub New(newWoId As Integer)
        woId = newWoId
        sqlWo = "SELECT * FROM corma WHERE CorMaId=" & woId
        devart_mysql.LoadData(ds_Wo, dt_Wo, ta_Wo, sqlWo, "corma", True)
        ' Rows.Find searches by primary key, so dt_Wo must have a key after loading. Without one
        ' it throws, and when no row matches it returns Nothing.
        dr_wo = dt_Wo.Rows.Find(woId)
        prjNu = dr_wo("PrjMaId")
        woInfo = New xucWorkOrderInfo(2, woId, prjNu, status)
        woInfo.grcWorkOrders.DataSource = dt_Wo
        woInfo.dr_woInfo = dr_wo
    End Sub
    Private Sub LoadWoIssues()
        Dim strWOIsspen As String, strWoIssAop As Object, strWoIssItemPen, strWoIssItemAop As String
        strWOIsspen = "SELECT * FROM issma WHERE IssMaStId = 0 AND CorMaId=" & woId
        strWoIssAop = "SELECT * FROM issma WHERE IssMaStId = 1 AND CorMaId=" & woId
        strWoIssItemPen = "SELECT * FROM issitem WHERE IssItemSt=0 AND CorMaId=" & woId
        strWoIssItemAop = "SELECT * FROM issitem WHERE IssItemSt=1 AND CorMaId=" & woId

        Dim drIssma As DataRelation
        devart_mysql.LoadData(ds_Wo, dt_wo_issues, ta_wo_issues, strWOIsspen, "issma", True)
        devart_mysql.LoadData(ds_Wo, dt_wo_issue_items, ta_wo_issue_items, strWoIssItemPen, "issitem", True)
        ' The final False creates no constraints, so items whose IssMaId has no loaded parent
        ' issue are still accepted.
        drIssma = New DataRelation("issma_issitem", dt_wo_issues.Columns("IssMaId"), dt_wo_issue_items.Columns("IssMaId"), False)
        ' Relation names must be unique within ds_Wo, so this relation can be added only once per
        ' instance.
        ds_Wo.Relations.Add(drIssma)
        With dt_wo_issues
            .Columns("IssMaRes").DefaultValue = curUser
            .Columns("PrjMaId").DefaultValue = prjNu
            .Columns("IssMaStId").DefaultValue = False
            ' Now is read once, here, so every row added later gets this same timestamp rather
            ' than its own creation time.
            .Columns("IssMaDaDue").DefaultValue = MySqlConnections.DateTimeMySqlFormat(Now)
            .Columns("CorMaId").DefaultValue = woId
        End With
        With dt_wo_issue_items
            .Columns("IssItemRes").DefaultValue = curUser
            .Columns("IssItemDa").DefaultValue = MySqlConnections.DateTimeMySqlFormat(Now)
            .Columns("IssItemAct").DefaultValue = False
            .Columns("IssItemSt").DefaultValue = False
            .Columns("PrjMaId").DefaultValue = prjNu
            .Columns("CorMaId").DefaultValue = woId
        End With
    End Sub


End Class
