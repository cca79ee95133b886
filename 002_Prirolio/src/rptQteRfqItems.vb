''' <summary>
''' Quote request items of one RFQ contact (rptParRfqCnId): pay-item quotes (qtema_pay) here,
''' resource quotes (qtema_res) in rptQteRfqItems_Resources. Callers may replace FilterString.
''' </summary>
Public Class rptQteRfqItems
    Public Sub New()
        Me.New("qtema_pay")
    End Sub

    Protected Sub New(quoteTable As String)
        InitializeComponent()
        CType(SqlDataSource1.Queries(0), DevExpress.DataAccess.Sql.CustomSqlQuery).Sql = "SELECT RfqCnId, CmoPayNo, CmoResLiDe, QteMaQty, CmoResLiUm, QteMaUp, QteMaTot FROM " & quoteTable & " WHERE RfqCnId = @RfqCnId"
        SqlDataSource1.ConnectionParameters = connParReports
        FilterString = "[RfqCnId] = ?rptParRfqCnId"
    End Sub
End Class

''' <summary>
''' The resource variant of rptQteRfqItems: the same layout over resource quotes.
''' </summary>
Public Class rptQteRfqItems_Resources
    Inherits rptQteRfqItems

    Public Sub New()
        MyBase.New("qtema_res")
    End Sub
End Class
