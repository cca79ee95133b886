' Shows one bidder's bid result line items for a project in a grid. The user can edit unit prices
' or extensions, paste a single column of unit prices from the clipboard, or pull quantities from
' the project's pay items. Load fills the pay-item and item tables and binds the items to the
' grid, reading the caller-set fields prjNu and dr_bidres. Edits, the paste, the sync and the
' refresh all work on the same item table and adapter. The bidder total is written into dr_bidres
' and passed to prjBids, and stored procedures recompute the result on the server.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports MySqlConnector
Imports CaltaBex
Public Class frmPrjBidResults

    Public prjNu As Integer
    Public prjBids As xucPrjBids
    ''' <summary>
    ''' Bid result row from the caller: it supplies PrjBidResId and PrjBidResAddCo, and it receives
    ''' the bidder's extension total after a paste.
    ''' </summary>
    Public dr_bidres As System.Data.DataRow
    Public BidResultId As Integer
    Public ds_prjbidres As New System.Data.DataSet
    Public DT_CmoPayMa As New System.Data.DataTable
    Public TA_CmoPayMa As New MySqlConnector.MySqlDataAdapter
    ''' <summary>
    ''' Item table bound to the grid. It is filled through ta_prjbidres_items at load, and the same
    ''' pair is passed to every later save and refill.
    ''' </summary>
    Public dt_prjbidres_items As New System.Data.DataTable
    Public ta_prjbidres_items As New MySqlConnector.MySqlDataAdapter
    Public sqlPrjBidRes_Items As String
    Public newBidResult As Boolean = False

    ''' <summary>
    ''' Both parameters are replaced by new instances in Load before they are used.
    ''' </summary>
    Public parPrjRes_Items_PrjMaId As New MySqlParameter
    Public parPrjRes_Items_AddCoNu As New MySqlParameter

    Private Sub frmPrjBidResults_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        devart_mysql.LoadData(ds_prjbidres, DT_CmoPayMa, TA_CmoPayMa, "SELECT * FROM cmopayma WHERE CorMaId=0 AND PrjMaId=" & prjNu, "cmopayma", True)
        ' Cached so CalcBidResult can pass the result id to its stored procedures.
        BidResultId = dr_bidres("PrjBidResId")
        Using sqlConn As New MySqlConnector.MySqlConnection(csPrirolio)
            sqlConn.Open()
            ' Server functions add the pay item's class, description, phase and unit columns to
            ' each row. Rows are limited to this project and to the bidder in PrjBidResAddCo.
            Dim prjbidres_items_cmd As New MySqlCommand("SELECT *,GetCmoPayCl(pi.CmoPayId) 'CmoPayCl',GetCmoPayDe(pi.CmoPayId) 'CmoPayDe',GetCmoPayPhase(pi.CmoPayId) 'PrjPhDe', GetCmoPayUm(pi.CmoPayId) 'CmoPayUm' FROM prjbidres_items pi WHERE pi.PrjMaId=@PrjMaId AND pi.PrjBidRes_Items_AddCoCn=@AddCoCn", sqlConn)
            parPrjRes_Items_PrjMaId = New MySqlParameter("@PrjMaId", MySqlDbType.Int32)
            parPrjRes_Items_AddCoNu = New MySqlParameter("@AddCoCn", MySqlDbType.Int32)
            parPrjRes_Items_PrjMaId.Value = prjNu
            parPrjRes_Items_AddCoNu.Value = dr_bidres("PrjBidResAddCo")
            prjbidres_items_cmd.Parameters.Add(parPrjRes_Items_PrjMaId)
            prjbidres_items_cmd.Parameters.Add(parPrjRes_Items_AddCoNu)
            devart_mysql.LoadDataTableCmd(ta_prjbidres_items, prjbidres_items_cmd, dt_prjbidres_items, True)
        End Using
        grcBidResultItems.DataSource = dt_prjbidres_items

    End Sub

    Private Sub UpdateBidResultItems()
        ' Writes the item table's pending row changes back through its adapter.
        modPrirolio.UpdateDatatable(dt_prjbidres_items, ta_prjbidres_items, "")

    End Sub

    Private Function CalcBidTotal(companyId As Integer) As Decimal
        Dim proj_total As Decimal = 0
        Try
            ' Sums extensions for one bidder, so rows with 100 and 250.50 for company 7 give
            ' 350.50. When no row matches, Compute yields DBNull, the conversion throws, the
            ' message shows and 0 is returned.
            proj_total = dt_prjbidres_items.Compute("Sum(PrjBidRes_Items_Extension)", "PrjBidRes_Items_AddCoCn=" & companyId)
        Catch ex As Exception
            XtraMessageBox.Show("Could Not calculate total, try again.")
        End Try
        Return proj_total
    End Function

    Private Sub PasteFromExcel()

        bidcrm.StartWaitForm("Updating Bid Results", "Loading...")
        ' A CRLF pair is one break, and a blank cell stays an empty line, so the Nth line goes to
        ' the Nth row.
        Dim newline() As String = {vbCrLf, vbCr, vbLf}
        Dim separator() As Char = {vbTab}
        Dim dt As IDataObject = Clipboard.GetDataObject()

        Dim strPasteString As String = CType(dt.GetData(DataFormats.Text), String)
        If String.IsNullOrEmpty(strPasteString) Then
            bidcrm.StopWaitForm()
            XtraMessageBox.Show("There is no text to paste, please copy the Unit Price column and try again", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' Copied Excel cells end with a CRLF, so "12.5" CRLF "8" CRLF splits into three entries
        ' with an empty last one; surplus lines are never read.
        Dim dataLines As String() = strPasteString.Split(newline, StringSplitOptions.None)
        If dataLines.Length = 0 Then
            bidcrm.StopWaitForm()
            XtraMessageBox.Show("There is no text to paste, please copy the Unit Price column and try again", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        Dim index As Integer = 0
        ' Only the first line is checked for a tab; later lines with extra columns just use their
        ' first cell.
        Dim itemValues As String() = dataLines(index).Split(separator)
        If (itemValues.Length = 1) Then

        Else
            bidcrm.StopWaitForm()
            XtraMessageBox.Show("You have copied too many Columns, you can only paste 1 columns: Unit Price, Please re-copy and try again", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If


        ' Lines go to rows in the table's own order, not the grid's sort order. When there are
        ' fewer lines than rows, the index overruns, the catch shows the message and returns. Rows
        ' already changed stay changed in memory but are not saved.
        For Each bid_item In dt_prjbidres_items.Rows
            Try

                itemValues = dataLines(index).Split(separator)
                ' The string converts to Decimal in the current culture, so a blank or formatted
                ' cell throws and stops the paste.
                Dim unitPrice As Decimal = itemValues(0)
                Dim qty As Decimal = bid_item("CmoPayQt")
                Dim itemExt As Double = unitPrice * qty
                bid_item("PrjBidRes_Items_Bid") = unitPrice
                bid_item("PrjBidRes_Items_Extension") = itemExt
                index = index + 1
            Catch ex As Exception
                bidcrm.StopWaitForm()
                XtraMessageBox.Show(bid_item("CmoPayDe") & " Values were not imported correctly, make sure there is no formatting and only numbers in the data.", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End Try
        Next


        ' Saves first, then sums this bidder's rows into the parent row so prjBids can store and
        ' show the new total.
        UpdateBidResultItems()
        dr_bidres("PrjBidResBid_Ext_Total") = CalcBidTotal(dr_bidres("PrjBidResAddCo"))
        prjBids.UpdateBidResults()
        bidcrm.StopWaitForm()
    End Sub

    Public Sub CalcBidResultItems()
        For Each bid_item In dt_prjbidres_items.Rows
            Try
                ' Recomputes each extension from the stored unit price. A null price or quantity
                ' throws, which ends the loop and leaves earlier rows updated.
                Dim unitPrice As Decimal = bid_item("PrjBidRes_Items_Bid")
                Dim qty As Decimal = bid_item("CmoPayQt")
                Dim itemExt As Double = unitPrice * qty
                bid_item("PrjBidRes_Items_Extension") = itemExt
            Catch ex As Exception
                XtraMessageBox.Show(bid_item("CmoPayDe") & " Values were not imported correctly, make sure there is no formatting and only numbers in the data.", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End Try
        Next

    End Sub

    Public Sub CalcBidResult()
        Using sqlConn As New MySqlConnector.MySqlConnection(csPrirolio)
            sqlConn.Open()
            ' Runs the result procedure, then the metrics procedure, on one connection. Both act
            ' on server data, which is why the calculate button saves local rows first.
            Dim sql_string As String = "CALL Prirolio_CalcBidResult(" & BidResultId & ")"
            Dim calcBidResultCmd As New MySqlConnector.MySqlCommand(sql_string, sqlConn)
            Dim sql_string_calc_metrics As String = "CALL Prirolio_CalcBidResultMetrics(" & BidResultId & ")"
            Dim calcBidResultMetricsCmd As New MySqlConnector.MySqlCommand(sql_string_calc_metrics, sqlConn)
            calcBidResultCmd.ExecuteNonQuery()
            calcBidResultMetricsCmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub frmPrjBidResults_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
    End Sub

    Private Sub btnSyncPayItems_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncPayItems.ItemClick
        SyncPayItemsBidResultItems()
    End Sub
    Public Sub SyncPayItemsBidResultItems()
        bidcrm.StartWaitForm("Prirolio", "Loading...")
        ' Copies changed pay-item quantities into every bidder's items for the project and
        ' recomputes those extensions. The next statement then recomputes extensions for all of
        ' the project's rows.
        Dim sqlPayItemsSync As String = "UPDATE  prjbidres_items bri" & vbCrLf & vbCrLf &
            "JOIN cmopayma pi ON bri.CmoPayId=pi.CmoPayId AND bri.PrjMaId=pi.PrjMaId" & vbCrLf & vbCrLf &
            "SET bri.CmoPayQt = pi.CmoPayQt, bri.PrjBidRes_Items_Extension = pi.CmoPayQt*bri.PrjBidRes_Items_Bid" & vbCrLf & vbCrLf &
            "WHERE pi.CmoPayQt<>bri.CmoPayQt AND bri.PrjMaId=" & prjNu
        Using sqlConn As New MySqlConnection(csPrirolio)
            sqlConn.Open()
            Dim payItemSyncCmd = New MySqlCommand(sqlPayItemsSync, sqlConn)
            Dim sqlPayItemsCalcExt As String = "UPDATE prjbidres_items bri SET bri.PrjBidRes_Items_Extension = bri.CmoPayQt*bri.PrjBidRes_Items_Bid WHERE bri.PrjMaId=" & prjNu
            Dim payItemCalcExtCmd = New MySqlCommand(sqlPayItemsCalcExt, sqlConn)
            payItemSyncCmd.ExecuteNonQuery()
            payItemCalcExtCmd.ExecuteNonQuery()
        End Using
        ' Reloads from the server, so unsaved local edits are discarded and the grid shows the
        ' synced values.
        dt_prjbidres_items.Clear()
        modPrirolio.FillDatatable(dt_prjbidres_items, ta_prjbidres_items, False)
        bidcrm.StopWaitForm()
    End Sub

    Private Sub btnPasteFromExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPasteFromExcel.ItemClick
        PasteFromExcel()
    End Sub

    Private Sub dgvPrjBidResItems_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvPrjBidResItems.RowUpdated
        UpdateBidResultItems()

    End Sub

    Private Sub dgvPrjBidResItems_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvPrjBidResItems.CellValueChanged
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        Select Case e.Column.Name

            ' Keeps price and extension consistent: with quantity 4, a unit price of 25 gives an
            ' extension of 100.
            Case colPrjBidRes_Items_Bid.Name
                Dim dr As System.Data.DataRow = view.GetDataRow(e.RowHandle)
                dr("PrjBidRes_Items_Extension") = e.Value * dr("CmoPayQt")

            ' The reverse case: with quantity 4, an extension of 90 gives a unit price of 22.5.
            Case colPrjBidRes_Items_Extension.Name
                Dim dr As System.Data.DataRow = view.GetDataRow(e.RowHandle)
                dr("PrjBidRes_Items_Bid") = e.Value / dr("CmoPayQt")
        End Select

    End Sub


    Private Sub dgvPrjBidResItems_ShownEditor(sender As Object, e As EventArgs) Handles dgvPrjBidResItems.ShownEditor
        Dim view = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Columns shown as percentages get a numeric percent mask, so typed values match what the
        ' cell displays.
        If (view.FocusedColumn.DisplayFormat.FormatString = "p") Then
            Dim edit = CType(view.ActiveEditor, DevExpress.XtraEditors.TextEdit)
            Dim repo = edit.Properties
            repo.Mask.MaskType = MaskType.Numeric
            repo.Mask.EditMask = "p"
            repo.Mask.UseMaskAsDisplayFormat = True
        End If
    End Sub

    Private Sub btnCalcBidResults_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalcBidResults.ItemClick
        ' Local extensions are recomputed and saved before the server procedures run, so those
        ' procedures read current values.
        CalcBidResultItems()

        UpdateBidResultItems()

        CalcBidResult()
    End Sub
    Private Sub RefreshBidItems()
        modPrirolio.FillDatatable(dt_prjbidres_items, ta_prjbidres_items, True)
    End Sub

    Private Sub frmPrjBidResults_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Runs each time the form becomes active, reloading the items from the database.
        RefreshBidItems()
    End Sub
End Class
