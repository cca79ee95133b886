' Shows one quote request with its vendors, trades and quoted items in DevExpress grids, and
' writes edited item prices back. The constructor stores the request id, and Load builds each
' table's SQL from it, fills the tables through LoadDataTable, joins them in one DataSet and binds
' the grids. Vendors and items are linked by a relation, so the item grid follows the selected
' vendor row. Editing a unit price or a total recomputes the other from Quantity, and each
' committed row edit is passed to UpdateDatatable.
Imports CaltaBex.modPrirolio

Public Class frmQuotes
    ''' <summary>
    ''' Set only by the constructor, and every query built in Load filters on it, so it must be set
    ''' before Load runs.
    ''' </summary>
    Private CurrentQuoteRequestID As Integer
    Private dsQuote As New DataSet

    Private dtQuoteRequest As New DataTable
    Private taQuoteRequest As New MySqlConnector.MySqlDataAdapter
    Private sqlQuoteRequest As String
    Private drQuoteRequest As DataRow

    Private dtQuoteVendor As New DataTable
    Private taQuoteVendor As New MySqlConnector.MySqlDataAdapter

    Private dtQuoteTrades As New DataTable
    Private taQuoteTrades As New MySqlConnector.MySqlDataAdapter

    Private dtQuoteItems As New DataTable
    Private taQuoteItems As New MySqlConnector.MySqlDataAdapter
    ''' <summary>
    ''' Kept apart from sqlQuoteItemFill. The fill query adds the joined columns ItemDescription,
    ''' ItemType, CostType and Trade, while this plain quote_item select is the one handed to
    ''' UpdateDatatable.
    ''' </summary>
    Private sqlQuoteItemUpdate As String
    Private sqlQuoteItemFill As String
    Private sqlQuoteVendor As String
    Private sqlQuoteTrades As String
    Private bsQuoteVendor As New BindingSource
    Private bsQuoteItems As New BindingSource
    '==============================================================================
    Public Sub New(QuoteRequest As Integer)
        InitializeComponent()
        CurrentQuoteRequestID = QuoteRequest
    End Sub
    '==============================================================================
    Private Sub frmQuotes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sqlQuoteRequest = "SELECT * FROM quote_request WHERE QuoteRequestId = " & CurrentQuoteRequestID
        sqlQuoteVendor = "SELECT * FROM quote_vendor WHERE QuoteRequestId  = " & CurrentQuoteRequestID
        sqlQuoteTrades = "SELECT * FROM quote_trade WHERE QuoteRequestId  = " & CurrentQuoteRequestID
        sqlQuoteItemUpdate = "SELECT * FROM quote_item WHERE QuoteRequestId  = " & CurrentQuoteRequestID
        ' For each item, ItemTypeId decides which of the three LEFT JOINs can match, because each
        ' join also tests the type. For example, type 2 takes its description from cmocosma and is
        ' labelled Work Task. Cost types 200 and 210 both show as Equipment, and an unlisted id
        ' yields NULL. CONCAT_WS skips NULL parts of the trade code and description.
        sqlQuoteItemFill = "SELECT
CASE WHEN qi.ItemTypeId=1 THEN pay.CmoPayDe WHEN qi.ItemTypeId=2 THEN cos.CmoCosMaDe WHEN qi.ItemTypeId=3 THEN res.CmoResLiDe END 'ItemDescription',
CASE WHEN qi.ItemTypeId=1 THEN 'Pay Item' WHEN qi.ItemTypeId=2 THEN 'Work Task' WHEN qi.ItemTypeId=3 THEN 'Resource' END 'ItemType',
CASE WHEN qi.CostTypeId=100 THEN 'Labor' WHEN qi.CostTypeId=200 THEN 'Equipment' WHEN qi.CostTypeId=210 THEN 'Equipment'  WHEN qi.CostTypeId=300 THEN 'Material' WHEN qi.CostTypeId=400 THEN 'Subcontract' WHEN qi.CostTypeId=500 THEN 'Other'  END 'CostType',
CONCAT_WS(' ',t.TdeCode,t.TdeDesc) 'Trade',
qi.* FROM quote_item qi

LEFT JOIN cmopayma pay ON pay.CmoPayId=qi.ItemId AND qi.ItemTypeId=1
LEFT JOIN cmocosma cos ON cos.CmoCosMaId=qi.ItemId  AND qi.ItemTypeId=2
LEFT JOIN cmoresli res ON res.CmoResLiUi=qi.ItemId  AND qi.ItemTypeId=3
LEFT JOIN trade t on t.TdeId=qi.TradeId

WHERE qi.QuoteRequestId  = " & CurrentQuoteRequestID

        ' Must run before the title and the bindings: it sets drQuoteRequest and creates the
        ' QuoteVendor_QuoteItems relation that DataMember names below.
        LoadQuoteRequest()
        Me.Text = "Quote Request - " & drQuoteRequest.Item("QuoteRequestId").ToString() & " " & drQuoteRequest.Item("Description").ToString()

        bsQuoteVendor.DataSource = dtQuoteVendor
        ' Chaining the item source onto the vendor source, with the relation name as DataMember,
        ' makes the item grid show only the items whose QuoteId matches the current vendor row.
        bsQuoteItems.DataSource = bsQuoteVendor

        bsQuoteItems.DataMember = "QuoteVendor_QuoteItems"

        grcRFQ.DataSource = dtQuoteRequest
        grcQuoteVendors.DataSource = bsQuoteVendor
        grcTrades.DataSource = dtQuoteTrades
        grcQuoteItems.DataSource = bsQuoteItems

        SetupQuoteGrids()

    End Sub
    '==============================================================================
    Private Sub SetupQuoteGrids()

        With dgvQuoteVendors
            .Columns("QuoteId").Visible = False
            .Columns("QuoteRequestId").Visible = False
            .Columns("VendorId").Visible = False
        End With

        ' Every item column starts read-only. Only QuoteUnit and QuoteTotal are opened again for
        ' editing, and these are the two fields that CellValueChanged reacts to.
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.dgvQuoteItems.Columns
            col.OptionsColumn.ReadOnly = True
            Select Case col.FieldName
                Case "QuoteUnit", "QuoteTotal"
                    col.OptionsColumn.ReadOnly = False
                    Me.FormatGridColumCurrency(col)
                    Me.FormatGridColumnSetWidth(col, 125)
                Case "CostType"
                    Me.FormatGridColumnSetWidth(col, 150)
                Case "Quantity"
                    Me.FormatGridColumnNumber(col, 2)
                    Me.FormatGridColumnSetWidth(col, 125)
                Case "Trade"
                    Me.FormatGridColumnSetWidth(col, 200)
                Case "ItemDescription"
                    Me.FormatGridColumnSetWidth(col, 350)
            End Select
        Next

        With dgvQuoteItems
            .Columns("QuoteItemId").Visible = False
            .Columns("QuoteId").Visible = False
            .Columns("QuoteRequestId").Visible = False
            .Columns("ItemId").Visible = False
            .Columns("ItemTypeId").Visible = False
            .Columns("CostDatabaseId").Visible = False
            .Columns("ProjectId").Visible = False
            .Columns("ChangeOrderId").Visible = False
            .Columns("CostTypeId").Visible = False
            .Columns("QuoteTradeId").Visible = False
            .Columns("CreatedBy").Visible = False
            .Columns("Created").Visible = False
            .Columns("ModifiedBy").Visible = False
            .Columns("Modified").Visible = False
            .Columns("TradeId").Visible = False
            ' Groups the rows by the item type label from the fill query, so pay items, work tasks
            ' and resources appear in separate groups.
            .Columns("ItemType").GroupIndex = 0
        End With

    End Sub
    '==============================================================================
    Public Sub FormatGridColumCurrency(col As DevExpress.XtraGrid.Columns.GridColumn)
        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ' c2 shows currency with two decimals in the current culture, while the stored value can
        ' hold up to 8 decimals from CellValueChanged.
        col.DisplayFormat.FormatString = "c2"
        col.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    End Sub
    '==============================================================================
    Public Sub FormatGridColumnNumber(col As DevExpress.XtraGrid.Columns.GridColumn, DecimalPlaces As Integer)
        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ' Builds the standard numeric pattern. For example, 2 gives n2, which means group
        ' separators and two decimals.
        col.DisplayFormat.FormatString = "n" & DecimalPlaces
        col.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    End Sub
    '==============================================================================
    Public Sub FormatGridColumnSetWidth(col As DevExpress.XtraGrid.Columns.GridColumn, WidthInteger As Integer)
        col.Width = WidthInteger
    End Sub
    '==============================================================================
    Private Sub LoadQuoteRequest()

        LoadDataTable(dtQuoteRequest, taQuoteRequest, sqlQuoteRequest, True)
        ' Rows(0) throws when no quote_request row has this id, so the form cannot load for an
        ' unknown request.
        drQuoteRequest = dtQuoteRequest.Rows(0)

        LoadDataTable(dtQuoteVendor, taQuoteVendor, sqlQuoteVendor, True)
        LoadDataTable(dtQuoteTrades, taQuoteTrades, sqlQuoteTrades, True)
        LoadDataTable(dtQuoteItems, taQuoteItems, sqlQuoteItemFill, True)

        ' A DataTable can belong to only one DataSet, so this method can run only once per form.
        dsQuote.Tables.Add(dtQuoteRequest)
        dsQuote.Tables.Add(dtQuoteVendor)
        dsQuote.Tables.Add(dtQuoteTrades)
        dsQuote.Tables.Add(dtQuoteItems)

        ' The tables are looked up by name, so LoadDataTable must leave each table named after its
        ' SQL table. Added this way, each relation also creates constraints, so every child key
        ' must match a parent row.
        dsQuote.Relations.Add("QuoteRequest_QuoteVendor", dsQuote.Tables("quote_request").Columns("QuoteRequestId"), dsQuote.Tables("quote_vendor").Columns("QuoteRequestId"))
        dsQuote.Relations.Add("QuoteRequest_QuoteTrades", dsQuote.Tables("quote_request").Columns("QuoteRequestId"), dsQuote.Tables("quote_trade").Columns("QuoteRequestId"))
        dsQuote.Relations.Add("QuoteVendor_QuoteItems", dsQuote.Tables("quote_vendor").Columns("QuoteId"), dsQuote.Tables("quote_item").Columns("QuoteId"))


    End Sub
    '==============================================================================
    Private Sub dgvQuoteItems_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvQuoteItems.RowUpdated
        ' Runs after the grid commits the row, so the price fields that CellValueChanged set are
        ' already in the row when the table is passed on.
        UpdateDatatable(dtQuoteItems, taQuoteItems, sqlQuoteItemUpdate)
    End Sub
    '==============================================================================
    Private Sub dgvQuoteItems_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvQuoteItems.CellValueChanged
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' This is read for every edited column; a DBNull Quantity counts as 0.
        Dim qtyValue As Object = view.GetRowCellValue(e.RowHandle, "Quantity")
        Dim qty As Decimal = If(IsDBNull(qtyValue), 0D, Convert.ToDecimal(qtyValue))
        Dim drRow As DataRow = view.GetDataRow(e.RowHandle)
        Select Case e.Column.FieldName
            Case "QuoteUnit"
                ' An emptied cell counts as 0, so the total becomes 0.
                Dim pu As Decimal = If(IsDBNull(e.Value), 0D, CDec(e.Value))
                ' Example: quantity 2.5 and a unit price of 4 give a total of 10. Results keep 8
                ' decimals.
                Dim pt As Decimal = Math.Round((qty * pu), 8)
                drRow.Item("QuoteTotal") = Math.Round(pt, 8)
            Case "QuoteTotal"
                Dim pt As Decimal = If(IsDBNull(e.Value), 0D, CDec(e.Value))
                ' A zero Quantity gives no unit, so QuoteUnit is left as it is. Example: total 100
                ' over quantity 3 gives a unit of 33.33333333.
                If qty <> 0D Then
                    Dim pu As Decimal = Math.Round((pt / qty), 8)
                    drRow.Item("QuoteUnit") = Math.Round(pu, 8)
                End If
        End Select
    End Sub
    '==============================================================================
End Class
