' User control for the bid results of one project: it loads the prjbidres rows whose PrjMaId
' equals prjNu into a grid and writes each grid edit or deletion back through the same dataset,
' table and adapter. Toolbar actions add a bidder picked from the address book, compute each
' bidder's percent above the lowest bid, open a per-bidder item form as a tabbed document, and
' recompute pay-item price statistics in the database. prjNu must be set before the control loads,
' because the query, the column defaults and the tab names all use it.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars.ToolbarForm
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports MySqlConnector
Imports CaltaBex

Public Class xucPrjBids
    Public prjNu As Integer
    Public prjDesc As String
    ''' <summary>
    ''' LoadData fills this dataset, table and adapter together, and UpdateDatatable and
    ''' FillDatatable later reuse the same three objects, so they must stay paired.
    ''' </summary>
    Public ds_PrjBidResults As New DataSet
    Public DT_PrjBidResults As New DataTable
    Public TA_PrjBidResults As New MySqlDataAdapter
    Private Sub LoadPrjBids()
        Dim strSQL As String

        strSQL = "Select * FROM prjbidres WHERE PrjMaId=" & prjNu
        LoadData(ds_PrjBidResults, DT_PrjBidResults, TA_PrjBidResults, strSQL, "prjbidres", True)
        grcPrjBids.DataSource = DT_PrjBidResults

        ' Defaults tie rows added in the grid to this project and start the bid fields at zero,
        ' which CalculatePerBack treats as "no bid".
        With DT_PrjBidResults
            .Columns("PrjMaId").DefaultValue = prjNu
            .Columns("PrjBidResBid").DefaultValue = 0
            .Columns("PrjBidResBid_Ext_Total").DefaultValue = 0
            .Columns("PrjBidResPerBack").DefaultValue = 0
        End With

        DefALVARIAValues(DT_PrjBidResults)

        With dgvPrjBids
            ' Every committed row edit or deletion in the grid is saved at once through
            ' UpdateBidResults.
            AddHandler .RowUpdated, AddressOf UpdateBidResults
            AddHandler .RowDeleted, AddressOf UpdateBidResults
            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With

        colPrjBidResAddCo.ColumnEdit = rilAddCompany
        colAlvariaCrBy.ColumnEdit = rilEmployees
        colAlvariaMoBy.ColumnEdit = rilEmployees

    End Sub

    Public Sub UpdateBidResults()
        UpdateDatatable(DT_PrjBidResults, TA_PrjBidResults, "")
    End Sub

    Public Sub CalculatePerBack()
        ' Uses the lowest extended total unless it is zero or null, and then falls back to the
        ' lowest base bid. If any row has a zero extended total, the minimum is zero, so the base
        ' bids decide the low.
        Dim objLow As Object = DT_PrjBidResults.Compute("MIN(PrjBidResBid_Ext_Total)", "")
        Dim decLow As Decimal = If(IsDBNull(objLow), 0D, CDec(objLow))
        If decLow = 0 Then
            objLow = DT_PrjBidResults.Compute("MIN(PrjBidResBid)", "")
            decLow = If(IsDBNull(objLow), 0D, CDec(objLow))
        End If

        If decLow = 0 Then
            XtraMessageBox.Show("No bids have been entered.")
            Exit Sub
        End If

        ' Each row uses the same fallback. The percent is taken against the row's own bid: with a
        ' low of 100 and a bid of 125, (125-100)/125*100 stores "20.00", and the low bidder gets
        ' "0.00".
        For Each r In DT_PrjBidResults.Rows
            Dim decBid As Decimal = r("PrjBidResBid_Ext_Total")
            If decBid = 0 Then
                decBid = r("PrjBidResBid")
            End If


            ' Rows with no bid in either field keep their previous percent.
            If decBid = 0 Then
                Continue For
            End If

            Dim decDiff As Decimal = decBid - decLow
            Dim decPer As Decimal = (decDiff / decBid) * 100
            r("PrjBidResPerBack") = decPer.ToString("n2")
        Next

        UpdateDatatable(DT_PrjBidResults, TA_PrjBidResults, "")
    End Sub
    Private Sub xucPrjBids_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadPrjBids()

    End Sub
    ''' <summary>
    ''' A modal address-book dialog picks one company, and cancelling adds nothing. The new row is
    ''' saved before its item form opens with newBid True.
    ''' </summary>
    Private Sub btnEnterBidResults_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnterBidResults.ItemClick
        Dim fad As frmAddressBook = New frmAddressBook
        fad.dgvCompany.OptionsSelection.MultiSelect = False
        fad.pgrDialog.Visible = True

        fad.dgvCompany.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle
        fad.dgvCompany.FocusedColumn = fad.colAddCoNm

        fad.ShowDialog()

        If fad.DialogResult = vbCancel Then
            Exit Sub
        End If

        Dim drCo As DataRow = fad.dgvCompany.GetFocusedDataRow
        Dim dr = DT_PrjBidResults.NewRow

        dr("PrjBidResAddCo") = drCo("AddCoNu")
        dr("PrjBidResId") = MySqlConnections.GetMaxValue("prjbidres", "PrjBidResId", 10000)
        DT_PrjBidResults.Rows.Add(dr)
        UpdateBidResults()
        fad.Dispose()
        StartWaitForm("Prirolio", "Loading...")
        OpenBidResultItems(dr, True)
        StopWaitForm()
    End Sub
    Private Sub btnCalcPercentage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalcPercentage.ItemClick
        CalculatePerBack()
    End Sub
    ''' <summary>
    ''' The tab name joins the project number and company name. Floating and docked documents are
    ''' searched by Tag first, so a bidder already open is reactivated instead of duplicated. A new
    ''' form carries the same Tag so later calls can find it.
    ''' </summary>
    Private Sub OpenBidResultItems(ByRef dr As DataRow, Optional newBid As Boolean = False)
        Dim strCompany As String = GetCompanyName(dr("PrjBidResAddCo"))

        Dim strTabName As String = prjNu & " Bid Results - " & strCompany

        For Each fd In mainForm.tabbedView.FloatDocuments
            If fd.Control.Tag.ToString = strTabName Then
                mainForm.tabbedView.ActivateDocument(fd.Control)
                Exit Sub
            End If
        Next

        For Each bd In mainForm.tabbedView.Documents
            If bd.Control.Tag.ToString = strTabName Then
                mainForm.tabbedView.ActivateDocument(bd.Control)
                Exit Sub
            End If
        Next

        Dim fbi As New frmPrjBidResults

        fbi.Text = strTabName
        fbi.Tag = strTabName

        fbi.prjNu = prjNu

        fbi.dr_bidres = dr
        fbi.prjBids = Me
        fbi.Show()
        ' Only a newly added bid syncs its items with the pay items.
        If newBid = True Then
            fbi.SyncPayItemsBidResultItems()
        End If

        mainForm.documentManager.View.AddDocument(fbi)

    End Sub

    Private Sub btnBidResultItems_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBidResultItems.ItemClick
        Dim dr As DataRow = dgvPrjBids.GetFocusedDataRow
        OpenBidResultItems(dr)
    End Sub

    ''' <summary>
    ''' Three statements run in order on one connection. The first sets this project's pay-item
    ''' average, minimum and maximum from all bid items with the same CmoPayId. The second reads
    ''' those values, so it must run after the first. The third calls the metrics procedure.
    ''' </summary>
    Private Sub btnUpdatePayItemPricing_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdatePayItemPricing.ItemClick
        Using conn As New MySqlConnector.MySqlConnection(csPrirolio)
            conn.Open()
            Dim strSQL As String

            strSQL = "UPDATE   cmopayma pi JOIN (SELECT i.CmoPayId,AVG(i.PrjBidRes_Items_Bid) 'AvgPrice',MIN(i.PrjBidRes_Items_Bid) 'MinPrice',MAX(i.PrjBidRes_Items_Bid) 'MaxPrice' FROM prjbidres_items i GROUP BY i.CmoPayId) br ON br.CmoPayId=pi.CmoPayId

SET pi.PayItemPriceAvg = ROUND(br.AvgPrice,8),
pi.PayItemPriceMin = ROUND(br.MinPrice,8),
pi.PayItemPriceMax =ROUND(br.MaxPrice,8)

WHERE pi.PrjMaId=" & prjNu
            Dim cmd As New MySqlConnector.MySqlCommand(strSQL, conn)

            ' Stores plain ratios, not percents: a bid of 50 against an average of 40 gives 1.25.
            ' A zero statistic yields 0 instead of dividing by zero.
            strSQL = "UPDATE prjbidres_items bri JOIN (

SELECT

bri.PrjBidRes_Items_Id,
CASE WHEN pi.PayItemPriceAvg=0 THEN 0 ELSE (bri.PrjBidRes_Items_Bid / pi.PayItemPriceAvg) END 'PerFromAvg',
CASE WHEN pi.PayItemPriceMin=0 THEN 0 ELSE (bri.PrjBidRes_Items_Bid / pi.PayItemPriceMin) END 'PerFromMin',
CASE WHEN pi.PayItemPriceMax=0 THEN 0 ELSE (bri.PrjBidRes_Items_Bid / pi.PayItemPriceMax) END 'PerFromMax'

 FROM prjbidres_items bri

JOIN cmopayma pi ON bri.CmoPayId=pi.CmoPayId) calc ON bri.PrjBidRes_Items_Id=calc.PrjBidRes_Items_Id

SET bri.BidResultItemPerAvg=calc.PerFromAvg,
BidResultItemPerMin = calc.PerFromMin,
BidResultItemPerMax = calc.PerFromMax

 WHERE bri.PrjMaId=" & prjNu

            Dim cmd1 As New MySqlConnector.MySqlCommand(strSQL, conn)

            ' Passes the smallest bid result id of this project to the procedure.
            Dim cmd2 As New MySqlConnector.MySqlCommand("CALL Prirolio_CalcBidResultMetrics((SELECT MIN(PrjBidResId) FROM prjbidres WHERE PrjMaId=@prjNu))", conn)
            cmd2.Parameters.AddWithValue("@prjNu", prjNu)

            cmd.ExecuteNonQuery()
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
        End Using

        ' Refills the grid so values changed on the server become visible.
        FillDatatable(DT_PrjBidResults, TA_PrjBidResults, False)
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        FillDatatable(DT_PrjBidResults, TA_PrjBidResults, False)
    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        ' The RowDeleted handler saves each deletion to the database.
        dgvPrjBids.DeleteSelectedRows()
    End Sub
End Class
