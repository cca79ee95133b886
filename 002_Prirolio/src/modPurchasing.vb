' Keeps shared purchasing tables and MySQL adapters in one DataSet. It loads the warehouse and
' project resource drop-down lists through LoadData and previews an orders report for a chosen
' status.
Imports DevExpress.XtraReports.UI
Imports MySqlConnector
Imports CaltaBex.modPrirolio
Module modPurchasing
    Public ds_Purchasing As New DataSet
    Public DT_DrpResourcesPrj As New DataTable
    Public TA_DrpResourcesPrj As New MySqlDataAdapter
    Public DT_Resource As New DataTable
    Public TA_Resource As New MySqlDataAdapter
    Public DT_DrpResourcesWhs As New DataTable
    Public TA_DrpResourcesWhs As New MySqlDataAdapter
    Public drPurchasingResource As DataRow
    Public defOrderStatus As Integer = 7
    Public defOrderItemStatus As Integer = 5
    Public DT_OrdSt As New DataTable
    Public TA_OrdSt As New MySqlDataAdapter
    Public LoadTrigger As Boolean = False

    Public Sub LoadResourceDropDownWarehouse()
        ' Returns only library resources of type 200 that are stocked in warehouse store 0, joined
        ' on the part id.
        Dim sqlDrpResources As String = "SELECT cmoresli.CmoResLiUi,whsstoreitem.CmoResLiId_Part,cmoresli.CmoResLiBr,cmoresli.CmoResLiId,cmoresli.CmoResLiDe,cmoresli.CmoResLiUm FROM whsstoreitem INNER JOIN cmoresli ON whsstoreitem.CmoResLiId_Part= cmoresli.CmoResLiUi WHERE (CmoResLiTy = 200) AND WhsStoreId=" & 0
        LoadData(ds_Purchasing, DT_DrpResourcesWhs, TA_DrpResourcesWhs, sqlDrpResources, "prjresourceswhs", True)
    End Sub
    Public Sub LoadResourceDropDownProject()
        ' GROUP BY keeps one row per resource linked to project 0, sorted by description.
        Dim sqlDrpResources As String = "SELECT CmoResLiUi,cmoresma.PrjMaId,cmoresma.CmoResRate,cmoresli.CmoResLiId,cmoresli.CmoResLiDe,cmoresli.CmoResLiUm FROM cmoresma INNER JOIN cmoresli ON cmoresma.CmoResLiId = cmoresli.CmoResLiUi WHERE cmoresma.PrjMaId=0 GROUP BY cmoresma.CmoResLiId ORDER BY cmoresli.CmoResLiDe;"
        LoadData(ds_Purchasing, DT_DrpResourcesPrj, TA_DrpResourcesPrj, sqlDrpResources, "prjresources", True)
    End Sub

    Public Sub OrdersReportByStatus(OrderStatus As Integer)

        Dim report As New rptOrders
        ' Rows.Find needs DT_OrdSt loaded with a primary key on status. A status whose OrdStDe is
        ' Open gives the header "Open Orders".
        report.lblPageHdr.Text = DT_OrdSt.Rows.Find(OrderStatus)("OrdStDe") & " Orders"
        whereClause = "WHERE OrdItemStatus =" & OrderStatus
        report.rptCydeTroHdr.ReportSource = GetPrirolioHeaderReport()
        PreviewReport(report)
    End Sub
End Module
