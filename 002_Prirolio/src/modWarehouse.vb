Imports MySqlConnector
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports CaltaBex

''' <summary>
''' Reads stock figures and adds parts to a warehouse store. CalculateInventory sums the transaction
''' quantities for one part in one store. AddItemsToWhsStore lets the user pick resources in a
''' dialog and inserts one store-item row per pick into the caller's table, saving after each row.
''' </summary>
Module modWarehouse
    Public dt_whsstores As New DataTable
    Public ta_whsstores As New MySqlDataAdapter

    ''' <summary>
    ''' Joins stores to their transaction items and to the resource library, grouped by store, part
    ''' and unit. It returns the summed quantity from the first result row, or 0 when the part has
    ''' no transactions in that store. For example, rows of 5 and 3 in one unit give 8. When several
    ''' units occur, each unit forms its own row and only the first row's sum is returned.
    ''' </summary>
    Function CalculateInventory(ByVal PartId As Integer, ByVal WarehouseId As Integer)
        Dim sqlStri As String
        sqlStri = "select `cmoresli`.`CmoResLiUi` AS `CmoResLiUi`,`cmoresli`.`CmoResLiId` AS `CmoResLiId`,`cmoresli`.`CmoResLiDe` AS `CmoResLiDe`,`whsstore`.`WhsStoreId` AS `WhsStoreId`,`whsstore`.`WhsStoreDesc` AS `WhsStoreDesc`,sum(`whstransitem`.`WhsTransItemQty`) AS `WhsStoreInvQty`,`whstransitem`.`WhsTransItemUm` AS `WhsTransItemUm`,sum(`whstransitem`.`WhsTransItemTotal`) AS `WhsStoreItemValue` from ((`whsstore` join `whstransitem` on((`whsstore`.`WhsStoreId` = `whstransitem`.`WhsStoreId`))) join `cmoresli` on((`whstransitem`.`WhsTransItemPart` = `cmoresli`.`CmoResLiUi`))) WHERE CmoResLiUi=" & PartId & " AND whsstore.WhsStoreId=" & WarehouseId & " group by `whsstore`.`WhsStoreId`,`cmoresli`.`CmoResLiUi`,`cmoresli`.`CmoResLiId`,`cmoresli`.`CmoResLiDe`,`whsstore`.`WhsStoreDesc`,`whstransitem`.`WhsTransItemUm`"

        Dim dtwhscalcinv As New DataTable
        Dim tawhscalcinv As New MySqlDataAdapter
        LoadDataSimple(dtwhscalcinv, tawhscalcinv, sqlStri, "whscalcinv")

        Dim CalculatedInventory As Decimal = 0
        If dtwhscalcinv.Rows.Count = 0 Then
        Else
            CalculatedInventory = dtwhscalcinv.Rows(0).Item("WhsStoreInvQty")
        End If

        Return CalculatedInventory
    End Function

    ''' <summary>
    ''' Opens diaSelectResources maximized at the screen origin; on Cancel nothing is added.
    ''' Otherwise each row of dtSelectedResources becomes a row for storeId with stock type 1 and
    ''' zero minimum, maximum and quantity.
    ''' </summary>
    Sub AddItemsToWhsStore(ByVal storeId As Integer, ByRef dt_storeItems As DataTable, ByRef ta_storeItems As MySqlDataAdapter)
        Dim dia As New diaSelectResources
        Dim e_x As Integer

        dia.formType = "Select"

        If Screen.AllScreens.Count > 1 Then
            dia.Location = New Point(0, 0)
        Else
            e_x = Screen.PrimaryScreen.WorkingArea.Width / 2
            dia.Location = New Point(0, 0)
        End If
        dia.WindowState = FormWindowState.Maximized
        dia.ShowDialog()

        If dia.DialogResult = DialogResult.Cancel Then
            Exit Sub
        Else
            Dim rowView As DataRow
            For Each rowView In dtSelectedResources.Rows
                Dim addPartId As Integer = rowView("CmoResLiUi")
                Dim addPart As DataRow = dtResourceLibrary.Rows.Find(addPartId)

                Dim addPartDe As String = rowView("CmoResLiDe")
                Dim addQty As Decimal = 0
                Dim addUm As Decimal = 0
                Dim addCost As Decimal = 0
                Dim addUmTxt As String = rowView("CmoResLiUm")

                Dim newStoreItem As DataRow

                newStoreItem = dt_storeItems.NewRow
                newStoreItem("CmoResLiId_Part") = addPartId
                newStoreItem("CmoResLiId_Part_Desc") = addPartId
                newStoreItem("WhsStoreStockType") = 1
                newStoreItem("WhsStoreItemQtyMin") = 0
                newStoreItem("WhsStoreItemQtyMax") = 0
                newStoreItem("WhsStoreItemQty") = 0
                newStoreItem("WhsStoreId") = storeId

                ' A ConstraintException, such as a part already in this store, only shows a
                ' message and moves on to the next part. Any other error shows its message and
                ' stops, so rows saved earlier stay saved and later parts are not added.
                Try
                    dt_storeItems.Rows.Add(newStoreItem)
                    UpdateDatatable(dt_storeItems, ta_storeItems, "")

                Catch ex As ConstraintException
                    XtraMessageBox.Show(addPartDe & " Item already in this Warehouse", "Add Item to Warehouse", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Catch ex As Exception
                    XtraMessageBox.Show(ex.Message, "Add Item to Warehouse", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try
            Next
        End If
    End Sub
End Module
