Imports MySqlConnector

''' <summary>
''' The store items (stock per warehouse and part) of the warehouse master, which receiving posts
''' to as its storeMaster; keyed by (WhsStoreId, CmoResLiId_Part).
''' </summary>
Partial Public Class frmWhsMaster
    Public dt_whsstoreitems As New DataTable
    Public ta_whsstoreitems As New MySqlDataAdapter

    Private Sub LoadStoreItems(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDataTable(dt_whsstoreitems, ta_whsstoreitems, "SELECT * FROM whsstoreitem", True)
        dt_whsstoreitems.PrimaryKey = {dt_whsstoreitems.Columns("WhsStoreId"), dt_whsstoreitems.Columns("CmoResLiId_Part")}
    End Sub
End Class
