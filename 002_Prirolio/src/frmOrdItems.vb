''' <summary>
''' Shows order items that have the default item status: LoadForm fills a DataTable through a data
''' adapter, then sets column defaults so rows added in the form start filled in. UpdateOrdItems
''' saves changes back through that same adapter, and menu items open order reports by status.
''' </summary>
Public Class frmOrdItems
    Dim ds_OrdItem As New DataSet
    Dim DT_OrdItem As New DataTable, TA_OrdItem As New MySqlConnector.MySqlDataAdapter
    Private Sub LoadForm()

        LoadTrigger = True

        ' The status number is joined into the SQL text, so only rows with that status load.
        Dim strLoadFlds As String = "SELECT * FROM orditem WHERE OrdItemStatus =" & defOrderItemStatus
        LoadData(ds_OrdItem, DT_OrdItem, TA_OrdItem, strLoadFlds, "orditem", True)

        ' This must run after LoadData, because Columns("name") returns Nothing until the columns
        ' exist.
        DefaultValues()


    End Sub

    Private Sub DefaultValues()

        With DT_OrdItem
            ' Now is read once here, so every new row gets the form's load time rather than the
            ' time it was added.
            .Columns("OrdItemSchDate").DefaultValue = Now
            .Columns("OrdItemQty").DefaultValue = 0
            .Columns("OrdItemQtyRecd").DefaultValue = 0
            .Columns("OrdItemUp").DefaultValue = 0
            .Columns("OrdItemRentDur").DefaultValue = 0
            .Columns("OrdItemTot").DefaultValue = 0
            .Columns("OrdItemTax").DefaultValue = False
            .Columns("OrdItemType").DefaultValue = 1
            ' New rows take the same status the query filters on, so they still appear after a
            ' reload.
            .Columns("OrdItemStatus").DefaultValue = defOrderItemStatus
            .Columns("OrdItemUm").DefaultValue = "EA"
            .Columns("gen_led_Id").DefaultValue = genLedMat

        End With

    End Sub

    Private Sub frmOrdItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadForm()
    End Sub

    Private Sub UpdateOrdItems()
        CaltaBex.modPrirolio.UpdateDatatable(DT_OrdItem, TA_OrdItem, "")
    End Sub



    Private Sub OnRentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnRentToolStripMenuItem.Click
        OrdersReportByStatus(5) 'Rental orders
    End Sub

    Private Sub ScheduledOrdersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ScheduledOrdersToolStripMenuItem.Click
        OrdersReportByStatus(1)
    End Sub

    Private Sub gvwOrdItems_AfterRowsDeleted(sender As Object, e As EventArgs)
        ' Saves as soon as rows are removed, so deletions reach the database without a separate
        ' save.
        UpdateOrdItems()
    End Sub

    Private Sub AddItemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddItemToolStripMenuItem.Click


    End Sub
End Class
