' Report listing one order's conditions: just before printing it queries them by OrdMaId and binds
' two labels to the result, so OrdMaId must be set before the report prints.
Imports System.ComponentModel
Imports MySqlConnector


Public Class rptOrdCond
    Public DT_OrdCond As DataTable = New DataTable
    Public TA_OrdCond As MySqlDataAdapter = New MySqlDataAdapter

    Public OrdMaId As Integer

    Private Sub rptOrdCond_BeforePrint(sender As Object, e As CancelEventArgs) Handles Me.BeforePrint

        ' Rows are ordered by OrdCondNumber, so the conditions print in number order.
        Dim MyString As String = "SELECT OrdCondNumber,OrdCondDesc FROM ordcond WHERE OrdMaId=" & OrdMaId & " ORDER BY OrdCondNumber"
        LoadDataSimple(DT_OrdCond, TA_OrdCond, MyString, "ordcond")
        Me.DataSource = DT_OrdCond

        Me.lblOrdCondNo.DataBindings.Add("Text", DT_OrdCond, "OrdCondNumber")
        Me.lblOrdCondDesc.DataBindings.Add("Text", DT_OrdCond, "OrdCondDesc")

    End Sub
End Class
