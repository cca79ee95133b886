' A form for viewing and editing orders. It loads order headers with one status, their items and
' their conditions into one DataSet. It links them by relations, binds the headers to a grid and
' builds one button per status. Clicking a status button changes the shared defOrderStatus. New
' items and conditions get their ids from max-value lookups and are written to the database at
' once, and each new item also gets two ledger entries. SendReport exports a report to PDF and
' hands it to the configured mail path. The menu and toolbar handlers delegate to RunPOReport,
' OrdersReportByStatus or SendCalendarInvites.
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports MySqlConnector
Public Class frmDisOrd
    ''' <summary>
    ''' Table name passed to LoadData for the header query; ordByField supplies the ORDER BY column.
    ''' </summary>
    Public table As String = "ordma"
    Private key As String = "OrdMaId"
    Private ordByField As String = "OrdMaOrdDate"
    ''' <summary>
    ''' All three tables live in this one DataSet so the relations in NewLoad can join them. Each
    ''' table keeps its own adapter, which UpdateDatatable later uses to write that table's changes
    ''' back.
    ''' </summary>
    Private DS_OrdMa As New DataSet
    Private DT_OrdMa As New DataTable
    Private TA_OrdMa As New MySqlDataAdapter
    Private DT_OrdCond As New DataTable
    Private TA_OrdCond As New MySqlDataAdapter
    Private DT_OrdItem As New DataTable
    Private TA_OrdItem As New MySqlDataAdapter
    Private cmd_OrdMa_Update As New MySqlCommand
    Private cmd_OrdItem_Update As New MySqlCommand
    Private cmd_OrdCond_Update As New MySqlCommand
    Private newRow As Boolean = False
    Private prjNumber As Integer
    Private WhsStoreId As Integer
    ''' <summary>
    ''' The highlighted status button, kept so that ClickButton can reset its colour.
    ''' </summary>
    Dim lastBtn As Button
    Dim btnPrjStBackColor As System.Drawing.Color = System.Drawing.Color.Transparent
    Dim orderType As String = "Warehouse"
    ''' <summary>
    ''' Sets the shared LoadTrigger flag to True, then does the full load.
    ''' </summary>
    Private Sub frmDisOrd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadTrigger = True
        NewLoad()
    End Sub
    ''' <summary>
    ''' Makes col1 and col2, in that order, the key columns of dt.
    ''' </summary>
    Private Sub SetPrimaryKeys(ByRef dt As DataTable, col1 As String, col2 As String)
        Dim pk(2) As DataColumn
        Dim pkColumn As DataColumn = dt.Columns(col1)
        pk(0) = pkColumn
        pkColumn = dt.Columns(col2)
        pk(1) = pkColumn
        dt.PrimaryKey = pk
    End Sub
    Private Sub NewLoad()
        ' Status setup runs before defOrderStatus is read in the filters and passed to
        ' statusButtons below.
        SetupOrdMaStatus()
        whereClause = "OrdMaSt=" & defOrderStatus
        ' With defOrderStatus = 1 this reads "SELECT * FROM ordma WHERE OrdMaSt=1 ORDER BY
        ' OrdMaOrdDate ASC".
        Dim SQL As String = "SELECT * FROM ordma WHERE OrdMaSt=" & defOrderStatus & " ORDER BY " & ordByField & " ASC"
        LoadData(DS_OrdMa, DT_OrdMa, TA_OrdMa, SQL, table, True)
        ' Items and conditions are filtered by the same status as the headers. A DataRelation
        ' built with the constructor used below also adds a foreign-key constraint, so child keys
        ' must have matching header rows.
        SQL = "SELECT * FROM orditem WHERE OrdMaId IS NOT NULL AND OrdMaSt =" & defOrderStatus
        LoadData(DS_OrdMa, DT_OrdItem, TA_OrdItem, SQL, "orditem", True)
        SQL = "SELECT * FROM ordcond WHERE OrdMaSt =" & defOrderStatus
        LoadData(DS_OrdMa, DT_OrdCond, TA_OrdCond, SQL, "ordcond", True)
        ' The item relation matches on three columns: order id, status, and header vendor OrdMaVen
        ' against item OrdItemVendor. The condition relation matches on order id and status only.
        ' An array declared (2) holds three elements and (1) holds two, because VB gives the upper
        ' bound.
        Dim parentColumn1 As DataColumn = DT_OrdMa.Columns("OrdMaId")
        Dim parentColumn2 As DataColumn = DT_OrdMa.Columns("OrdMaSt")
        Dim parentColumn3 As DataColumn = DT_OrdMa.Columns("OrdMaVen")
        Dim childColumn1 As DataColumn = DT_OrdItem.Columns("OrdMaId")
        Dim childColumn2 As DataColumn = DT_OrdItem.Columns("OrdMaSt")
        Dim childColumn3 As DataColumn = DT_OrdItem.Columns("OrdItemVendor")
        Dim parentCondColumn1 As DataColumn = DT_OrdMa.Columns("OrdMaId")
        Dim parentCondColumn2 As DataColumn = DT_OrdMa.Columns("OrdMaSt")
        Dim childCondColumn1 As DataColumn = DT_OrdCond.Columns("OrdMaId")
        Dim childCondColumn2 As DataColumn = DT_OrdCond.Columns("OrdMaSt")
        Dim parentColumns(2) As DataColumn
        Dim childColumns(2) As DataColumn
        Dim parentCondColumns(1) As DataColumn
        Dim childCondColumns(1) As DataColumn
        parentColumns(0) = parentColumn1
        parentColumns(1) = parentColumn2
        parentColumns(2) = parentColumn3
        childColumns(0) = childColumn1
        childColumns(1) = childColumn2
        childColumns(2) = childColumn3
        parentCondColumns(0) = parentCondColumn1
        parentCondColumns(1) = parentCondColumn2
        childCondColumns(0) = childCondColumn1
        childCondColumns(1) = childCondColumn2
        Dim relationObj As DataRelation
        Dim relationCondObj As DataRelation
        ' These names are how a header row reaches its child rows, for example through
        ' GetChildRows("ordma_orditem").
        relationObj = New DataRelation("ordma_orditem", parentColumns, childColumns)
        DS_OrdMa.Relations.Add(relationObj)
        relationCondObj = New DataRelation("ordma_ordcond", parentCondColumns, childCondColumns)
        DS_OrdMa.Relations.Add(relationCondObj)
        LoadResourceDropDownProject()
        LoadResourceDropDownWarehouse()
        statusButtons(DT_OrdMaStatus, defOrderStatus)
        ' The grid is bound after the relations exist, so the bound header table already carries
        ' them.
        grcDisOrd.DataSource = DT_OrdMa
        ' Defaults can be set only after LoadData has created the columns.
        DefaultValues()
        SQL = "SELECT * FROM cmoresli WHERE CmoResLiUi=0"
        ' The resource list goes into the shared ds_Purchasing and DT_Resource, not DS_OrdMa.
        LoadData(ds_Purchasing, DT_Resource, TA_Resource, SQL, "cmoresli", True)
    End Sub
    ''' <summary>
    ''' The defaults apply to rows made by NewRow. For example, an item from AddNewOrdItem starts
    ''' with quantity 0, unit "LS", not taxable, type 1 and ledger account genLedMat. A new header
    ''' starts with the current user, the current status and a total of 0.
    ''' </summary>
    Private Sub DefaultValues()
        With DT_OrdMa
            .Columns("OrdMaOrdBy").DefaultValue = curUser
            .Columns("OrdMaSt").DefaultValue = defOrderStatus
            .Columns("OrdMaTotal").DefaultValue = 0
        End With
        With DT_OrdItem
            .Columns("OrdItemQty").DefaultValue = 0
            .Columns("OrdItemQtyRecd").DefaultValue = 0
            .Columns("OrdItemUp").DefaultValue = 0
            .Columns("OrdItemRentDur").DefaultValue = 0
            .Columns("OrdItemTot").DefaultValue = 0
            .Columns("OrdItemTax").DefaultValue = False
            .Columns("OrdItemType").DefaultValue = 1
            .Columns("OrdItemUm").DefaultValue = "LS"
            .Columns("gen_led_Id").DefaultValue = genLedMat
        End With
    End Sub
    ''' <summary>
    ''' Creates one flat button per status row in the body panel, with the trimmed description as
    ''' its text and the status id in Tag. The button matching defOrderStatus is highlighted and
    ''' kept in lastBtn.
    ''' </summary>
    Private Sub statusButtons(statusTable As DataTable, defaultButton As Int32)
        Dim btnCnt As Int32 = 0
        ' statButton is typed as Object, so the column lookups and Trim are resolved at run time.
        For Each statButton In statusTable.Rows
            btnCnt = btnCnt + 1
            Dim btn As New Button()
            btn.Dock = System.Windows.Forms.DockStyle.Left
            btn.Name = "btn" & statButton("OrdMaStatusDe").Trim
            btn.Text = statButton("OrdMaStatusDe").Trim
            btn.Tag = statButton("OrdMaStatusId")
            btn.AutoSize = True
            btn.FlatStyle = FlatStyle.Flat
            btn.BackColor = btnPrjStBackColor
            ' Tag holds the status id as an Object, so this comparison is late bound.
            If defOrderStatus = btn.Tag Then
                btn.BackColor = System.Drawing.Color.LightSteelBlue
                lastBtn = btn
            End If
            AddHandler btn.Click, AddressOf ClickButton
            pnlBody.Controls.Add(btn)
        Next
    End Sub
    ''' <summary>
    ''' Clears the previous highlight, highlights the clicked button, and stores its Tag as the
    ''' shared defOrderStatus.
    ''' </summary>
    Sub ClickButton(sender As Object, e As EventArgs)
        lastBtn.BackColor = btnPrjStBackColor
        Dim btn As Button = sender
        btn.BackColor = System.Drawing.Color.LightSteelBlue
        defOrderStatus = btn.Tag
    End Sub
    Private Sub FormatGridview()
    End Sub
    ''' <summary>
    ''' Writes pending changes back through each adapter, in this order: headers, then items, then
    ''' conditions.
    ''' </summary>
    Private Sub gvwDispatch_AfterRowsDeleted(sender As Object, e As EventArgs)
        UpdateDatatable(DT_OrdMa, TA_OrdMa, "")
        UpdateDatatable(DT_OrdItem, TA_OrdItem, "")
        UpdateDatatable(DT_OrdCond, TA_OrdCond, "")
    End Sub
    Private Sub OpenInvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub SendConfirmationToolStripMenuItem_Click(sender As Object, e As EventArgs)
        SendCalendarInvites()
    End Sub
    Private Sub SendCalendarInvites()
    End Sub

    Private Sub ScheduledOrdersByProjectToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Status 1 is also passed by the other "on rent" and scheduled-order handlers.
    ''' </summary>
    Private Sub ScheduledOrdersToolStripMenuItem_Click(sender As Object, e As EventArgs)
        OrdersReportByStatus(1)
    End Sub

    Private Sub ScheduledOrdersByVendorToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub OrdersByProjectAndVendorToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Copies the header's id, project, status and vendor into the item, so the item fits the
    ''' three-column relation. The item is saved before its two ledger entries are created. Those
    ''' entries use item id maxId, accounts genLedMat (with 1) and genLedPO (with 2), a zero amount
    ''' and the current time. Me.Tag must hold a value CInt can convert.
    ''' </summary>
    Private Sub AddNewOrdItem(rowOrder As DataRow)
        Dim rowOrdItem As DataRow = DT_OrdItem.NewRow()
        ' Gets the id from GetMaxValue over orditem.OrdItemId, with 10000 as the third argument.
        Dim maxId As Integer = GetMaxValue("orditem", "OrdItemId", 10000)
        rowOrdItem("OrdItemId") = maxId
        rowOrdItem("OrdMaId") = rowOrder("OrdMaId")
        rowOrdItem("PrjMaId") = rowOrder("PrjMaId")
        rowOrdItem("OrdMaSt") = rowOrder("OrdMaSt")
        rowOrdItem("OrdItemVendor") = rowOrder("OrdMaVen")
        rowOrdItem("OrdItemStatus") = 0
        DT_OrdItem.Rows.Add(rowOrdItem)
        UpdateDatatable(DT_OrdItem, TA_OrdItem, "")
        AddNewGLEntry(CInt(Me.Tag), maxId, genLedMat, 0D, 1, DateTimeMySqlFormat(Now))
        AddNewGLEntry(CInt(Me.Tag), maxId, genLedPO, 0D, 2, DateTimeMySqlFormat(Now))
    End Sub
    ''' <summary>
    ''' Copies only order id and status, which is all the two-column condition relation needs, then
    ''' saves at once.
    ''' </summary>
    Private Sub AddNewOrdCond(rowOrder As DataRow)
        Dim rowOrdCond As DataRow = DT_OrdCond.NewRow()
        rowOrdCond("OrdCondId") = GetMaxValue("ordcond", "OrdCondId", 10000)
        rowOrdCond("OrdMaId") = rowOrder("OrdMaId")
        rowOrdCond("OrdMaSt") = rowOrder("OrdMaSt")
        ' The condition number is looked up per order (grouped by OrdMaId), so numbering is
        ' separate for each order.
        rowOrdCond("OrdCondNumber") = GetMaxValueforGroup("ordcond", "OrdCondNumber", "OrdMaId", rowOrder("OrdMaId"), 1, 1)
        DT_OrdCond.Rows.Add(rowOrdCond)
        UpdateDatatable(DT_OrdCond, TA_OrdCond, "")
    End Sub
    Private Sub OrderMouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' Cursor.Position gives screen coordinates, while e.Location would be relative to the
        ' control.
        Dim popx As Integer = Cursor.Position.X
        Dim popy As Integer = Cursor.Position.Y
        If e.Button = MouseButtons.Right Then
            cmnRightClick.Show(New System.Drawing.Point(popx, popy))
        End If
    End Sub
    Private Sub PrintPOToolStripMenuItem_Click(sender As Object, e As EventArgs)
        RunPOReport(False)
    End Sub
    ''' <summary>
    ''' Shows the report preview first when asked. It exports the report to PDF at filePath &amp;
    ''' fileName and attaches that file to a new MailMessage. filePath must end with a separator:
    ''' "reports\" with "PO.pdf" gives "reports\PO.pdf".
    ''' </summary>
    Public Sub SendReport(PrjMaId As Int32, contactId As Int32, rpt As XtraReport, emailSubject As String, emailBody As String, emailRptPreview As Boolean, fileName As String, Optional filePath As String = "")
        If emailRptPreview = True Then
            rpt.ShowPreviewDialog()
        End If
        Try
            Dim myMailMessage As New System.Net.Mail.MailMessage()
            ' With no path, the save dialog's FileName is already a full path, and concatenating
            ' it with the empty filePath leaves it unchanged.
            If filePath = "" Then
                Dim SaveFileDialog1 As New SaveFileDialog()
                SaveFileDialog1.FileName = fileName
                SaveFileDialog1.ShowDialog()
                fileName = SaveFileDialog1.FileName
                rpt.ExportToPdf(filePath & fileName)
                Dim attachment As System.Net.Mail.Attachment
                attachment = New System.Net.Mail.Attachment(filePath & fileName)
                myMailMessage.Attachments.Add(attachment)
            Else
                rpt.ExportToPdf(filePath & fileName)
                Dim attachment As System.Net.Mail.Attachment
                attachment = New System.Net.Mail.Attachment(filePath & fileName)
                myMailMessage.Attachments.Add(attachment)
            End If
            ' Records the exported file's folder and name in the shared attachment list.
            dtEmailAttList.Rows.Add(filePath, fileName)
            Dim sendType As String = "Send Report"
            Dim preview As Boolean = True
            If XtraMessageBox.Show("Do you want to preview Emails Prior to Sending?", "Proposal Emails", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                preview = False
            End If
            ' Recipients are added from the contact first. Only emailApplication 1 sends, through
            ' Outlook, while 2 and 3 take no action.
            AddEmailAddresses(contactId)
            Select Case emailApplication
                Case 1
                    SendOutlookEmail(emailSubject, emailBody)
                Case 2

                Case 3

            End Select
        Catch ex1 As Exception
            ' Any failure in saving, exporting, attaching or sending shows the full exception
            ' text, and nothing is rethrown.
            XtraMessageBox.Show("Report Could not be saved.  Check your settings and try again. Error: " & ex1.ToString, "Proposal", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The print and preview handlers pass False to RunPOReport.
    ''' </summary>
    Private Sub PrintPOToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PrintPOToolStripMenuItem1.Click
        RunPOReport(False)
    End Sub
    Private Sub btnPrintPreview_Click(sender As Object, e As EventArgs)
        RunPOReport(False)
    End Sub
    Private Sub RunPOReport(send As Boolean)
    End Sub
    Private Sub btnSend_Click(sender As Object, e As EventArgs)
        RunPOReport(True)
    End Sub

    Private Sub OnRentToolStripMenuItem_Click(sender As Object, e As EventArgs)
        OrdersReportByStatus(1)
    End Sub

    ''' <summary>
    ''' The send handlers pass True to RunPOReport.
    ''' </summary>
    Private Sub btnRptSend_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptSend.ItemClick
        RunPOReport(True)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        RunPOReport(False)
    End Sub

    Private Sub btnOrderSendCalInvite_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrderSendCalInvite.ItemClick
        SendCalendarInvites()
    End Sub

    ''' <summary>
    ''' Shares OrdersReportByStatus(1) with the matching menu item.
    ''' </summary>
    Private Sub btnReportsSchedOrders_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReportsSchedOrders.ItemClick
        OrdersReportByStatus(1)
    End Sub

    Private Sub btnRptSchedOrdersByVendor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptSchedOrdersByVendor.ItemClick
    End Sub

    Private Sub btnRptOrdersByPrj_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptOrdersByPrj.ItemClick
    End Sub

    Private Sub btnRptOrdByPrjVendor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptOrdByPrjVendor.ItemClick
    End Sub

    Private Sub btnRptOrdOnRent_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptOrdOnRent.ItemClick
        OrdersReportByStatus(1)
    End Sub
End Class
