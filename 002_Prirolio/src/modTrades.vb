' Trades are kept in the shared dtTrades table, loaded once through its adapter, and the module
' adds or finds trade rows and saves them back with UpdateTrades. New trades come from a
' master-format row, from a typed code after a yes/no prompt, or from a pick in the setup form,
' and cost accounts are copied from library rows the same way. Lookup editors are bound to
' dtTrades, so SetupDropDownTrades must run first: it creates the TradeCodeDesc column that the
' lookups display and sort by. A tree's TdeId values can also be gathered into a comma-delimited
' list.
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList.Nodes
Imports Microsoft.VisualBasic.ApplicationServices
Imports MySqlConnector
Imports CaltaBex.modLibraries
Imports CaltaBex.modPrirolio

''' <summary>
''' Shared tables, adapters and editors live at module level, so every caller reads and saves the
''' same loaded data.
''' </summary>
Module modTrades
    Public dtTrades As New DataTable
    Public taTrades As New MySqlDataAdapter
    Public dsMasterFormat As New DataSet
    Public dtMasterFormat As New DataTable
    Public taMasterFormat As New MySqlDataAdapter
    Public rilTrades As New RepositoryItemGridLookUpEdit
    Public glkGlobalTrades As New GridLookUpEdit
    Public rilTradesCode As New RepositoryItemGridLookUpEdit
    Public tedCmoPayLibCode As New TextEdit
    ''' <summary>
    ''' The return type is Object: False when no IDs are found, otherwise a string, so callers must
    ''' test the type before using it. For example, a parent with ID 5 and one child with ID 7 gives
    ''' "5,7".
    ''' </summary>
    Public Function SyncTreeToGridTradeCostItemLibrary(parentNode As TreeListNode)
        ' Initialize a list to collect the IDs
        Dim cmoCosAccIds As New List(Of String)
        ' The TreeList column whose value is read from each node.
        Dim FieldName As String = "TdeId"
        ProcessNodes(parentNode, cmoCosAccIds, FieldName)

        ' Return the comma-delimited string if there are any IDs
        If cmoCosAccIds.Count = 0 Then
            Return False
        Else
            Return String.Join(",", cmoCosAccIds)
        End If
    End Function

    ''' <summary>
    ''' Walks the tree depth first, parent before children, so IDs land in tree order. The given
    ''' node itself is included, not just its descendants.
    ''' </summary>
    Public Sub ProcessNodes(node As TreeListNode, ids As List(Of String), FieldName As String)
        ' Check if the node is not nothing
        If node Is Nothing Then Exit Sub

        ' Add the node's ID to the list if it's not nothing
        Dim nodeId = node.GetValue(FieldName)
        ' Both Nothing and DBNull are skipped, so nodes without an ID add nothing and cannot add
        ' an empty entry.
        If nodeId IsNot Nothing AndAlso Not IsDBNull(nodeId) Then
            ids.Add(nodeId.ToString())
        End If

        ' Recursively process each child node
        For Each childNode As TreeListNode In node.Nodes
            ProcessNodes(childNode, ids, FieldName)
        Next
    End Sub

    Public Sub ImportTradeFromMasterFormat(drMasterFormat As DataRow, Optional ByRef TradeId As Integer = 0)
        Dim dr As DataRow
        dr = dtTrades.NewRow
        ' A DBNull code would fail this String conversion before the Try below, so the caller sees
        ' that error and not the message box.
        Dim MasterFormatCode As String = drMasterFormat("MasterFormatCode")
        dr("TdeCode") = MasterFormatCode
        dr("TdeDesc") = drMasterFormat("MasterFormatDesc")
        ALVARIAValues(dr)
        Try
            dtTrades.Rows.Add(dr)
            UpdateTrades()
            ' TdeId is read only after UpdateTrades has saved the row, so the ID comes from the
            ' save.
            TradeId = dr("TdeId")
        Catch ex As Exception
            ' On failure TradeId keeps the value passed in, which is 0 when the argument is left
            ' out.
            XtraMessageBox.Show("Could not import new trade.", "Import from Master Format")
            Exit Sub
        End Try

    End Sub


    Public Sub UpdateTrades()
        UpdateDatatable(dtTrades, taTrades)
    End Sub

    ''' <summary>
    ''' A table with no columns counts as never loaded. The first call builds the schema from the
    ''' SELECT, and later calls only clear and refill the rows.
    ''' </summary>
    Public Sub LoadMasterFormat()
        ' If the data table hasn't been loaded load it
        If dtMasterFormat.Columns.Count = 0 Then
            ' Create a new connection object
            ' as a dispose of
            Using cn As New MySqlConnection(csPrirolioSystem)
                ' Open the connection
                cn.Open()

                ' Query to populate data table
                Dim selectCommand As String = "SELECT * FROM masterformat ORDER BY MasterFormatCode"
                Dim cmSelect As New MySqlCommand(selectCommand, cn)

                ' Fill the data table
                LoadDataTableCmd(taMasterFormat, cmSelect, dtMasterFormat, True)
                ' Close the connection
            End Using
        Else
            ' Clear and refill
            dtMasterFormat.Clear()
            FillSystemDatatable(dtMasterFormat, taMasterFormat, False)
        End If
    End Sub

    Public Sub CheckCreateTrade(TdeCode As String, ByRef TdeId As Integer)
        ' check whether the trade even exists?
        Dim dtCheck As New DataTable
        Dim taCheck As New MySqlDataAdapter
        ' TdeCode is escaped before it goes into the SQL text, and Nothing is treated as an empty
        ' code. The last argument is passed through to LoadDataSimple.
        LoadDataSimple(dtCheck, taCheck, "Select TdeId FROM trade WHERE TdeCode='" & MySqlHelper.EscapeString(If(TdeCode, "")) & "'", "takimptde")
        If dtCheck.Rows.Count = 0 Then
            ' Trade doesn't exist need to create it
            Dim NewTrade As DialogResult = XtraMessageBox.Show("Trade: " & TdeCode & " does not exist, do you want to create it?", "Check Trade Code", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Answering No does not cancel. It opens the trade setup form so the user can pick an
            ' existing trade instead, and TdeId is set only if they confirm with OK on a real row.
            If NewTrade = DialogResult.No Then
                ' Enable user to handle the trade creation
                Using frmTde As New frmTdeSetup()
                    frmTde.ShowDialog()
                    If frmTde.DialogResult = DialogResult.OK Then
                        If IsNothing(frmTde.tlsTrades.GetFocusedDataRow) Then
                            Exit Sub
                        ElseIf frmTde.tlsTrades.IsNewItemRow(frmTde.tlsTrades.FocusedNode) Then
                            Exit Sub
                        Else
                            ' Selected this line
                            Dim drSelectedTrade As DataRow
                            drSelectedTrade = frmTde.tlsTrades.GetFocusedDataRow
                            TdeId = drSelectedTrade("TdeId")
                        End If
                    Else
                        'Escape didn't add cost item
                        Exit Sub
                    End If
                End Using
            Else
                Dim drNewTrade As DataRow
                drNewTrade = dtTrades.NewRow
                ' The description comes from a free-text InputBox. Cancelling it returns an empty
                ' string, which is still stored.
                drNewTrade("TdeDesc") = InputBox("Trade Description for " & TdeCode, "New Trade")
                drNewTrade("TdeCode") = TdeCode
                ' The ID is assigned in code before the row is added, and UpdateTrades then saves
                ' it.
                TdeId = GetMaxValue("trade", "TdeId")
                drNewTrade("TdeId") = TdeId
                dtTrades.Rows.Add(drNewTrade)
                UpdateTrades()
            End If
        Else
            ' When the code already exists, the first match wins and no prompt is shown.
            TdeId = dtCheck.Rows(0)("TdeId")
        End If
    End Sub
    ''' <summary>
    ''' Does nothing unless ClearData is True. Both tables are emptied before either is refilled.
    ''' </summary>
    Public Sub RefreshCostItemLibrary(Optional ClearData As Boolean = False)
        If ClearData = True Then
            dtWorkTaskResource.Clear()
            dtCostItemLibrary.Clear()
            FillDatatable(dtCostItemLibrary, taCostItemLibrary, False)
            FillDatatable(dtWorkTaskResource, taWorkTaskResource, False)
        End If
    End Sub
    ''' <summary>
    ''' Builds a project cost account from a library row, mapping each Lib column to its project
    ''' column. It also assigns the new ID and returns it through CostAccountId.
    ''' </summary>
    Public Sub ImportCostAccount(dtImport As DataTable, taImport As MySqlDataAdapter, drLibraryCostAccount As DataRow, ByRef CostAccountId As Integer)
        Dim dr As DataRow
        dr = dtImport.NewRow
        dr("CmoCosAccLibId") = drLibraryCostAccount("CmoCosAccLibId")
        dr("CmoCosAccCode") = drLibraryCostAccount("CmoCosAccLibCode")
        dr("CmoCosAccDesc") = drLibraryCostAccount("CmoCosAccLibDesc")
        dr("CmoCosAccUm") = drLibraryCostAccount("CmoCosAccLibUm")
        ' Null library values are not copied, so the new row keeps its own defaults for quantity
        ' source and trade.
        If IsDBNull(drLibraryCostAccount("CmoCosAccQtySource")) Then
            ' Do nothing
        Else
            dr("CmoCosAccQtySource") = drLibraryCostAccount("CmoCosAccQtySource")
        End If
        If IsDBNull(drLibraryCostAccount("TdeId")) Then
            ' Do nothing
        Else
            dr("TdeId") = drLibraryCostAccount("TdeId")

        End If
        ALVARIAValues(dr)
        ' The ID is set before the save, so CostAccountId is filled even when the save below
        ' fails.
        CostAccountId = GetMaxValue("cmocosacc", "CmoCosAccId")
        dr("CmoCosAccId") = CostAccountId
        dtImport.Rows.Add(dr)
        Try
            UpdateDatatable(dtImport, taImport)
        Catch ex As Exception
            ' The failed row stays in dtImport after this message.
            XtraMessageBox.Show("Could not save, check to make sure there are no duplicates", "Import Cost Accounts")
        End Try

    End Sub

    ''' <summary>
    ''' Needs dtTrades to be set up first, because the view's TradeCodeDesc column comes from that
    ''' table.
    ''' </summary>
    Public Sub SetupTradeGridLookup(ByRef glk As GridLookUpEdit)
        glk.Properties.DataSource = dtTrades
        DefaultGridItemLookup(glk)
        glk.Properties.ValueMember = "TdeId"
        glk.Properties.DisplayMember = "TradeCodeDesc"
        glk.Properties.PopupWidthMode = PopupWidthMode.ContentWidth
        ' Set the desired popup width
        Dim popupSize As New System.Drawing.Size
        popupSize.Width = 400
        popupSize.Height = 200
        ' ContentWidth sizes the popup to its columns. This minimum keeps it at least 400 by 200
        ' pixels.
        glk.Properties.PopupFormMinSize = popupSize

        ' Access the view and the columns
        Dim view As GridView = glk.Properties.View
        ' Access the description column and set its width
        Dim descColumn As GridColumn = view.Columns("TradeCodeDesc")
        descColumn.Caption = "Trade"
        descColumn.Visible = True
        descColumn.Width = 100
        ' Sort by Description by default
        descColumn.SortIndex = 0
        descColumn.SortOrder = ColumnSortOrder.Ascending
        ' Clearing the locals has no effect on the editor. The settings stay on glk.
        descColumn = Nothing
        view = Nothing
    End Sub
    ''' <summary>
    ''' Shows and sorts by the bare code, while the stored value is still TdeId.
    ''' </summary>
    Public Sub SetupTradeLookupsCode(ByRef ril As RepositoryItemGridLookUpEdit, dt As DataTable)
        ril.DataSource = dt
        DefaultRepGridItemLookup(ril, False)
        ril.ValueMember = "TdeId"
        ril.DisplayMember = "TdeCode"
        ' Access the view and the columns
        Dim view As GridView = ril.View
        ' Access the code column
        Dim codeColumn As GridColumn = view.Columns("TdeCode")
        codeColumn.Caption = "Code"
        codeColumn.Visible = True
        ' Sort by Code by default
        codeColumn.SortIndex = 0
        codeColumn.SortOrder = ColumnSortOrder.Ascending
        codeColumn = Nothing
        view = Nothing
    End Sub

    Public Sub SetupDropDownTrades()
        ' Note there is a setup for dtTrades in the module modLibraries
        ' dt has the values and the lookups
        If dtTrades.Columns.Count = 0 Then
            Dim tradeSelect As String = "SELECT * FROM trade"
            Dim divSelect As String = "SELECT * FROM tradedivision"
            Dim phaseSelect As String = "SELECT * FROM tradephase"
            Dim sectionSelect As String = "SELECT * FROM tradesection"
            LoadData(DS_CompanyData, dtTrades, taTrades, tradeSelect, "Trade")
            ' TdeId is auto-incremented through the adapter. The other insert paths set TdeId
            ' themselves.
            SetupAutoIncrement(taTrades, "TdeId")
            DefALVARIAValues(dtTrades)
            ' Computed expression column, so it is not stored in the database. For example, code
            ' "A10" with description "Concrete" shows "A10 Concrete".
            dtTrades.Columns.Add("TradeCodeDesc", GetType(String), "TdeCode + ' ' + TdeDesc")

            SetupTradeLookups(rilTrades, dtTrades)
            ' Set after SetupTradeLookups, so this display member replaces whatever that call
            ' chose.
            rilTrades.DisplayMember = "TradeCodeDesc"
            SetupTradeLookupsCode(rilTradesCode, dtTrades)
        End If
    End Sub
End Module
