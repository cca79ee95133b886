Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.DataAccess.Excel
Imports DevExpress.XtraReports.UI
Imports MySqlConnector

''' <summary>
''' Builds a query of order items, loads the result through devart_mysql.LoadData, and uses the
''' loaded table as the report's data source. BeforePrint then groups the header band by project and
''' vendor and binds each label to a column of that data.
''' </summary>
Public Class rptOrders
    Public table As String = "orditem"
    Private key As String = "OrdItemId"
    Private ordByField As String = "OrdItemSchDate"
    Public DS_OrdMaRpt As New DataSet
    Private DT_OrdMaRpt As New DataTable
    Private TA_OrdMaRpt As New MySqlDataAdapter
    Public selectStatement = ""
    Private Sub rptOrders_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.BeforePrint
        ' The INNER JOIN drops items whose project has no prjma row, while the LEFT JOINs keep
        ' items with no requester or vendor match, leaving their names null; whereClause sits
        ' between the joins and ORDER BY, so it must be empty or a full WHERE clause.
        Dim selectStatement As String = "SELECT OrdItemId,OrdMaId,OrdItemDesc,OrdItemNotes,OrdItemSchDate,OrdItemQty,OrdItemUm,CmoCosMaId,OrdMaId,OrdItemVendor, OrdItemVenNum,PrjMaDe,AddCoNm,CONCAT(AddCnFn,' ',AddCnLn) AS ReqBy,orditem.PrjMaId FROM " + table + " INNER JOIN prjma ON orditem.PrjMaId=prjma.PrjMaId LEFT JOIN addcocn ON orditem.OrdItemReqBy=addcocn.AddCoCnId LEFT JOIN addcoma ON orditem.OrdItemVendor=addcoma.AddCoNu " + whereClause + " ORDER BY " + ordByField + " ASC"
        devart_mysql.LoadData(DS_OrdMaRpt, DT_OrdMaRpt, TA_OrdMaRpt, selectStatement, table, True)
        Me.DataSource = DT_OrdMaRpt
        ' Groups nest in the order added: first project, then vendor within each project.
        Dim PrjMap As DevExpress.XtraReports.UI.GroupField = New DevExpress.XtraReports.UI.GroupField("PrjMaId")
        Me.hdrPrj.GroupFields.Add(PrjMap)
        Dim PrjMap2 As DevExpress.XtraReports.UI.GroupField = New DevExpress.XtraReports.UI.GroupField("OrdItemVendor")
        Me.hdrPrj.GroupFields.Add(PrjMap2)

        Me.lblPO.DataBindings.Add("Text", DS_OrdMaRpt, "OrdMaId")
        Me.lblItemNumber.DataBindings.Add("Text", DS_OrdMaRpt, "OrdItemId")
        Me.lblOrdDesc.DataBindings.Add("Text", DS_OrdMaRpt, "OrdItemDesc")
        Me.lblVendor.DataBindings.Add("Text", DS_OrdMaRpt, "AddCoNm")
        Me.lblVendorOrdNum.DataBindings.Add("Text", DS_OrdMaRpt, "OrdItemVenNum")
        ' n0 drops decimals with rounding and adds thousands separators, so 1234.5 prints as 1,235
        ' under en-US.
        Me.lblQty.DataBindings.Add("Text", DS_OrdMaRpt, "OrdItemQty", "{0:n0}")
        Me.lblUm.DataBindings.Add("Text", DS_OrdMaRpt, "OrdItemUm")

        Me.lblPrjDesc.DataBindings.Add("Text", DS_OrdMaRpt, "PrjMaDe")
        Me.lblReqBy.DataBindings.Add("Text", DS_OrdMaRpt, "ReqBy")
        Me.lblSchDateTime.DataBindings.Add("Text", DS_OrdMaRpt, "OrdItemSchDate", "{0:MM/dd/yy}")
        ' Uses the qualified name because the select lists orditem.PrjMaId for the project id.
        Me.lblPrjMaId.DataBindings.Add("Text", DS_OrdMaRpt, "orditem.PrjMaId")
    End Sub

End Class
