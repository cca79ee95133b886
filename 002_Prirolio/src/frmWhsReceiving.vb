' Receives purchase-order goods into one warehouse. Load prepares the table shapes and one pending
' ticket row. The receive button checks the ticket and lines, saves the ticket under a new id, and
' then, for each line, writes a stock transaction and adds the quantity to the order item and to
' the store item in storeMaster's tables. storeMaster and warehouseId must be set before the form
' loads, because Load and every later step read them.
Imports DevExpress.XtraEditors
Imports CaltaBex

Public Class frmWhsReceiving
    Public storeMaster As frmWhsMaster
    Dim ds_WhsReceiving As New DataSet
    Dim dt_ordma As New DataTable
    Dim ta_ordma As New MySqlConnector.MySqlDataAdapter
    Dim dr_ordma As DataRow
    Dim poNumber As Integer
    Dim dt_WhsOpenOrdItems As New DataTable
    Dim ta_WhsOpenOrdItems As New MySqlConnector.MySqlDataAdapter
    Dim poValidate As Boolean
    Dim dt_WhsTicket As New DataTable
    Dim ta_WhsTicket As New MySqlConnector.MySqlDataAdapter
    Dim dr_NewTicket As DataRow
    Dim dt_WhsTransItems As New DataTable
    Dim ta_WhsTransItems As New MySqlConnector.MySqlDataAdapter
    Public warehouseId As Integer

    Dim curOrderId As Integer
    Dim rowInsertId As Integer = 0
    Private Sub frmWhsReceiving_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each query filters on id 0, so the adapter gets its commands and the table gets its
        ' columns before any rows are added.
        devart_mysql.LoadData(ds_WhsReceiving, dt_ordma, ta_ordma, "SELECT * FROM ordma WHERE OrdMaId=0 ", "ordma", True)
        devart_mysql.LoadData(ds_WhsReceiving, dt_WhsOpenOrdItems, ta_WhsOpenOrdItems, "SELECT OrdMaId,OrdItemId,CmoResMaId,OrdItemDesc,OrdItemQty,OrdItemQtyRecd,OrdItemUm,OrdItemUp,OrdItemVendor,OrdItemNotes,OrdItemStatus,OrdItemVenNum,OrdItemOrdBy,OrdItemVendor FROM orditem WHERE OrdMaId=0", "orditem", True)
        devart_mysql.LoadData(ds_WhsReceiving, dt_WhsTicket, ta_WhsTicket, "SELECT * FROM whsticket WHERE WhsTicketId=0 ", "whsticket", True)
        ' This runs during Load, so warehouseId is copied into the ticket here; changing
        ' warehouseId later does not update this row.
        NewTicket(1)
        devart_mysql.LoadData(ds_WhsReceiving, dt_WhsTransItems, ta_WhsTransItems, "SELECT * FROM whstransitem WHERE WhsTicketId=0 ", {"WhsTicketId", "WhsTransItemPart", "WhsTransItemType"})
    End Sub
    Private Sub NewTicket(ByVal TicketType As Integer)
        dr_NewTicket = dt_WhsTicket.NewRow
        ' 0 is only a placeholder; btnReceiveOrder_ItemClick replaces it with the real id just
        ' before the ticket is saved.
        dr_NewTicket.Item("WhsTicketId") = 0
        dr_NewTicket.Item("WhsTicketType") = TicketType
        dr_NewTicket.Item("WhsTicketActDeliveryDate") = Now
        dr_NewTicket.Item("WhsRecStoreId") = warehouseId
        dt_WhsTicket.Rows.Add(dr_NewTicket)
    End Sub
    Private Sub npgReceiving_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs)

    End Sub
    Private Sub FindPO()
        poValidate = False
        ' Only an order whose OrdMaSt is 7 is accepted; if none is found, poValidate stays False
        ' and dr_ordma keeps its previous value.
        ta_ordma.SelectCommand.CommandText = "SELECT * FROM ordma WHERE OrdMaSt=7 AND OrdMaId=" & poNumber
        FillDatatable(dt_ordma, ta_ordma, True)
        If dt_ordma.Rows.Count = 0 Then
            Exit Sub
        Else
            ' Rows.Find needs a primary key on dt_ordma, with OrdMaId as its key value.
            dr_ordma = dt_ordma.Rows.Find(poNumber)
            poValidate = True
        End If
    End Sub
    Private Sub btnReceiveOrder_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReceiveOrder.ItemClick
        If IsDBNull(dr_NewTicket.Item("WhsTicketPurchOrder")) Then
            XtraMessageBox.Show("No PO Entered, Please enter items and try again", "Receiving", MessageBoxButtons.OK)
            Exit Sub
        End If
        If IsDBNull(dr_NewTicket.Item("WhsRecStoreId")) Then
            XtraMessageBox.Show("No warehouse is selected, please select warehouse and try again.", "Receiving", MessageBoxButtons.OK)
            Exit Sub
        End If
        If dt_WhsTransItems.Rows.Count = 0 Then
            XtraMessageBox.Show("No Items Entered, Please enter items and try again", "Receiving", MessageBoxButtons.OK)
            Exit Sub
        End If
        ' The part value is converted with CInt, so a null or non-numeric part throws here instead
        ' of showing the message.
        For Each dr_check As DataRow In dt_WhsTransItems.Rows
            If storeMaster.dt_whsstoreitems.Rows.Find(New Object() {warehouseId, CInt(dr_check.Item("WhsTransItemPart"))}) Is Nothing Then
                XtraMessageBox.Show("Could not find Item, Please try again", "Receiving", MessageBoxButtons.OK)
                Exit Sub
            End If
        Next
        ' The ticket id is fixed here and given to every transaction line below, tying the lines
        ' to this ticket.
        Dim newTicketId As Integer = CInt(MySqlConnections.GetMaxValue("whsticket", "WhsTicketId", 10000))
        dr_NewTicket.Item("WhsTicketId") = newTicketId
        ta_WhsTicket.Update(dt_WhsTicket)

        'the Items are already vaildated and entered in the gridview.. now we need to loop trough the data table and post everything.
        For Each dr_items As DataRow In dt_WhsTransItems.Rows
            ' With a quantity of 5, the transaction line is saved as -5, while the stock line, the
            ' order item's received quantity and the store item quantity each get +5.
            Dim itemQty As Decimal = dr_items.Item("WhsTransItemQty")
            Dim ordItemId As Integer = dr_items.Item("OrdItemId")
            Dim partId As Integer = dr_items.Item("WhsTransItemPart")
            dr_items.Item("WhsTransItemQty") = Decimal.Negate(itemQty) 'the invntory Qty
            dr_items.Item("WhsTicketId") = newTicketId
            ' This runs after the negation and the ticket id change, so the copied row already has
            ' both, and AddWhsStockItem then overrides the quantity.
            AddWhsStockItem(dr_items, itemQty)
            UpdateOrderItemRecQty(ordItemId, itemQty)
            UpdateInventory(partId, itemQty)
        Next
        ' The lines are saved only after the loop, so every row is written with its ticket id and
        ' negated quantity.
        ta_WhsTransItems.Update(dt_WhsTransItems)
        Me.Close()
    End Sub
    Private Sub UpdateInventory(ByVal partId As Integer, ByVal itemQty As Decimal)
        ' Find needs a key of (store, part) in that order. btnReceiveOrder refuses a missing item
        ' before anything is saved.
        Dim whsStoreItem As DataRow = storeMaster.dt_whsstoreitems.Rows.Find(New Object() {warehouseId, partId})
        If whsStoreItem Is Nothing Then
            XtraMessageBox.Show("Could not find Item, Please try again", "Receiving", MessageBoxButtons.OK)
            Exit Sub
        End If
        ' For example, a stored quantity of 12 plus 5 received gives 17.
        Dim curQty As Decimal = whsStoreItem.Item("WhsStoreItemQty")
        curQty = Decimal.Add(curQty, itemQty)
        whsStoreItem.Item("WhsStoreItemQty") = curQty
        ' The whole store item table is sent to the database on each call, which means once per
        ' received line.
        storeMaster.ta_whsstoreitems.Update(storeMaster.dt_whsstoreitems)
    End Sub
    Public Sub UpdateOrderItemRecQty(ByVal ordItemId As Integer, ByVal recQty As Decimal)
        ' Rows.Find needs ordItemId to be the table's primary key, and the row must already be
        ' loaded in dt_WhsOpenOrdItems.
        Dim ordItemRow As DataRow = dt_WhsOpenOrdItems.Rows.Find(ordItemId)
        Dim curQty As Decimal = ordItemRow.Item("OrdItemQtyRecd")
        curQty = Decimal.Add(recQty, curQty)
        ordItemRow.Item("OrdItemQtyRecd") = curQty
        ta_WhsOpenOrdItems.Update(dt_WhsOpenOrdItems)
    End Sub

    ''' <summary>
    ''' Each call builds a new table and adapter and saves exactly one row right away.
    ''' </summary>
    Private Sub AddWhsStockItem(dr_items As DataRow, ByVal itemQty As Decimal)
        Dim dt_stock As New DataTable
        Dim ta_stock As New MySqlConnector.MySqlDataAdapter
        devart_mysql.LoadData(ds_WhsReceiving, dt_stock, ta_stock, "SELECT * FROM whstransitem WHERE WhsTicketId=0 ", "whstransitem_stock", True)
        Dim newstockItem = dt_stock.NewRow
        ' Copying ItemArray works because both tables come from SELECT * on whstransitem and so
        ' have the same column order.
        newstockItem.ItemArray = dr_items.ItemArray
        ' The order links are cleared and the type is set to 1; these fields, the store and the
        ' positive quantity are what distinguish the stock row from the original line.
        newstockItem.Item("OrdmaId") = DBNull.Value
        newstockItem.Item("OrdItemId") = DBNull.Value
        newstockItem.Item("WhsStoreId") = warehouseId
        newstockItem.Item("WhsTransItemType") = 1
        newstockItem.Item("WhsTransItemQty") = itemQty
        dt_stock.Rows.Add(newstockItem)
        ta_stock.Update(dt_stock)
    End Sub
End Class
