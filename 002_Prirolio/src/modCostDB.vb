' Sets up a DevExpress grid view for work-task groups and copies cost-model work tasks into the
' cost item library. It does the copy either row by row on the client or through stored
' procedures. SendCosItemToLibraryFromHistory reads each selected task's cmocosma row and finds or
' builds its library row. It asks for a trade when none is set, inserts resource rows into
' worktask_resources, then saves both tables. SendWorkTaskToCostDB and CreateWorkTaskGroup settle
' the trade locally, set session variables on a connection, and call a stored procedure there.
' Both send paths use StandardModule.dtCostItemLibrary and dtTrades through Rows.Find, so those
' tables need primary keys, and the wait form is stopped before any dialog opens.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex.modPrirolio

Module modCostDB
    ''' <summary>
    ''' Looks up each column by field name, so the view must already hold columns for Id,
    ''' GroupDescription, Um, the seven cost fields, TradeId, GroupType, Location, Scope and Notes.
    ''' A missing field returns Nothing and the next property set throws. Columns are laid out left
    ''' to right through a running visIndex.
    ''' </summary>
    Public Sub SetupWorkTaskGroupGridView(ByRef grc As DevExpress.XtraGrid.GridControl, ByRef dgv As DevExpress.XtraGrid.Views.Grid.GridView)
        Dim rilDescription As New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Dim rilScope As New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit

        grc.RepositoryItems.Add(rilDescription)

        With dgv

            'grid formatting
            dgv.OptionsBehavior.Editable = True
            dgv.OptionsView.ShowGroupPanel = False
            dgv.OptionsView.ColumnAutoWidth = False
            dgv.OptionsFind.AlwaysVisible = True
            dgv.OptionsSelection.MultiSelect = True

            ' With RowAutoHeight and memo editors, a multi-line description makes its row taller,
            ' and top alignment keeps the short cells level with the first line of the tall ones.
            dgv.OptionsView.RowAutoHeight = True
            dgv.OptionsView.ShowDetailButtons = False
            dgv.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top

            'set columns
            Dim colId As DevExpress.XtraGrid.Columns.GridColumn = dgv.Columns("Id")
            colId.Caption = "ID"
            colId.OptionsColumn.AllowEdit = False
            colId.VisibleIndex = 0
            colId.Width = 70
            colId = Nothing

            Dim colGroupDescription As DevExpress.XtraGrid.Columns.GridColumn = dgv.Columns("GroupDescription")
            colGroupDescription.Caption = "Group Description"
            colGroupDescription.VisibleIndex = 1
            colGroupDescription.Width = 350
            colGroupDescription.ColumnEdit = rilDescription
            ' SortIndex 0 makes group description the default sort of the view.
            colGroupDescription.SortIndex = 0
            colGroupDescription = Nothing

            Dim colGroupUm As DevExpress.XtraGrid.Columns.GridColumn = dgv.Columns("Um")
            colGroupUm.Caption = "UM"
            colGroupUm.VisibleIndex = 2
            colGroupUm.Width = 90
            colGroupUm = Nothing

            ' Each of the seven cost columns still advances visIndex even though it is hidden, so
            ' Trade gets 3 + 7 = 10, GroupType 11, Location 12, Scope 13 and Notes 14. "n4" shows
            ' four decimals, so 12.5 displays as 12.5000.
            Dim cols() As String = {"PriceUnit", "CostUnit", "LaborCostUnit", "EquipCostUnit", "MaterialCostUnit", "SubcontractCostUnit", "OtherCostUnit"}
            Dim visIndex As Integer = 3
            For Each itm As String In cols
                Dim col As DevExpress.XtraGrid.Columns.GridColumn = dgv.Columns(itm)

                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = "n4"
                col.VisibleIndex = visIndex
                col.Width = 120
                col.OptionsColumn.ReadOnly = True
                col.Visible = False

                col = Nothing
                visIndex += 1
            Next

            Dim colTrade As DevExpress.XtraGrid.Columns.GridColumn = dgv.Columns("TradeId")
            colTrade.Caption = "Trade"
            colTrade.VisibleIndex = visIndex
            colTrade.Width = 300
            colTrade.ColumnEdit = modTrades.rilTrades
            colTrade = Nothing
            visIndex += 1

            Dim colType As DevExpress.XtraGrid.Columns.GridColumn = dgv.Columns("GroupType")
            colType.Caption = "Group Type"
            colType.VisibleIndex = visIndex
            colType.Width = 90
            colType.Visible = False
            colType = Nothing
            visIndex += 1

            Dim colLocation As DevExpress.XtraGrid.Columns.GridColumn = dgv.Columns("Location")
            colLocation.Caption = "Location"
            colLocation.VisibleIndex = visIndex
            colLocation.Width = 300
            colLocation.ColumnEdit = DropDowns.rilAddCompany
            colLocation = Nothing
            visIndex += 1

            Dim colSiOwner As DevExpress.XtraGrid.Columns.GridColumn = dgv.Columns("Scope")
            colSiOwner.Caption = "Scope"
            colSiOwner.VisibleIndex = visIndex
            colSiOwner.Width = 350
            colSiOwner = Nothing
            visIndex += 1

            Dim colNotes As DevExpress.XtraGrid.Columns.GridColumn = dgv.Columns("Notes")
            colNotes.Caption = "Notes"
            colNotes.VisibleIndex = visIndex
            colNotes.Width = 350
            colNotes = Nothing

        End With
        modGridView.SetupAlvariaGridColumns(dgv)

        ' The Notes and Scope editors are assigned after SetupAlvariaGridColumns so they are the last
        ' editors applied to those columns.
        CType(dgv.Columns("Notes"), GridColumn).ColumnEdit = rilDescription
        CType(dgv.Columns("Scope"), GridColumn).ColumnEdit = rilScope
    End Sub

    Public Sub SendCosItemToLibraryFromHistory(dgv As GridView)
        Dim itmDescription As Object

        Dim newItmforLib As Boolean = False
        Dim newTradeId As Integer = 0
        Dim dr As DataRow = Nothing
        Dim drTrade As DataRow = Nothing
        Dim newTradeCode As String = ""

        newItmforLib = True
        LoadCostItemLibrary()

        StartWaitForm("Sending Work Tasks to Library", "Loading...")

        'add costitem to list
        Dim gvRows As New ArrayList
        ' GetSelectedRows returns row handles, and negative handles are group rows with no DataRow
        ' behind them, so they are skipped. The DataRows are collected before any edits begin.
        Dim selections() As Integer = dgv.GetSelectedRows

        For i = 0 To selections.Length - 1 Step 1
            Dim n As Integer = selections(i)
            If Not n < 0 Then
                gvRows.Add(dgv.GetDataRow(n))
            End If
        Next

        Try
            ' Grid repaints are suspended while rows change, and the Finally block ends the update
            ' and stops the wait form even when an Exit Sub leaves early.
            dgv.BeginDataUpdate()

            For i = 0 To gvRows.Count - 1 Step 1
                Dim drserv As DataRow = gvRows(i)
                ' Every remaining step for this selection is driven by the cmocosma row reloaded
                ' by this id, not by the grid row's own values.
                Dim cosItemDeWp As Integer = drserv("CmoCosMaId")

                Dim cosMoDt As New DataTable
                Dim cosMoAd As New MySqlDataAdapter
                Dim cosMoStr As String = "SELECT * FROM cmocosma WHERE CmoCosMaId=" & cosItemDeWp

                LoadDataTable(cosMoDt, cosMoAd, cosMoStr, True)

                ' An empty result from the cost model query leaves drx as Nothing.
                Dim drx As DataRow = If(cosMoDt.Rows.Count = 0, Nothing, cosMoDt.Rows(0))
                ' A missing cost model row stops the whole batch, not just this selection, so
                ' later selections are left unsent.
                If IsNothing(drx) Then
                    StopWaitForm()
                    XtraMessageBox.Show("Work Task not found in Cost Model, please check.", "Add Work Task To Library", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                Dim cosMaDe As String = drx.Item("CmoCosMaDe")

                dr = Nothing
                If StandardModule.dtCostItemLibrary.Rows.Count = 0 Then
                Else
                    dr = StandardModule.dtCostItemLibrary.Rows.Find(drx.Item("CmoCosLibId"))
                End If

                'new data fields have to be set for all rows
                Dim newTradeCodeWp As String = ""
                Dim cosItemIdWp As Integer = 0

                ' Nothing here means the task has no library id or its library id is no longer in
                ' the library table, so a new library row is built.
                If dr Is Nothing Then
                    'create new rows in library and cmoCosValue
                    drx("CmoCosLIbId") = DBNull.Value
                    CaltaBex.modPrirolio.UpdateDatatable(cosMoDt, cosMoAd, "")

                    ' newTradeId is reset for each new task, so each task gets its own trade,
                    ' asked for or looked up.
                    newTradeId = 0
                    If newTradeId = 0 Then
                        ' A DBNull trade opens the trade picker. OK with a focused, non-new row
                        ' gives the trade, and any other outcome exits the whole method. A set
                        ' trade id is looked up in dtTrades instead.
                        If IsDBNull(drx.Item("TdeId")) Then 'Not associated with a Trade
                            'prompt for trade assignmnet
                            StopWaitForm()
                            Using tdeSetup As New frmTdeSetup
                                tdeSetup.Text = "Select Trade: " & cosMaDe
                                tdeSetup.formType = "Dialog"
                                Dim resultp As DialogResult = tdeSetup.ShowDialog()
                                If resultp = Windows.Forms.DialogResult.OK Then
                                    If IsNothing(tdeSetup.tlsTrades.GetFocusedDataRow) Then Exit Sub
                                    If tdeSetup.tlsTrades.IsNewItemRow(tdeSetup.tlsTrades.FocusedNode) Then Exit Sub
                                    StartWaitForm("Sending Work Tasks to Library", "Loading...")
                                    drTrade = tdeSetup.tlsTrades.GetFocusedDataRow
                                    newTradeId = drTrade.Item("TdeId")
                                Else
                                    Exit Sub
                                End If
                            End Using
                        Else
                            'get trade
                            newTradeId = drx.Item("TdeId")
                            drTrade = dtTrades.Rows.Find(newTradeId)

                            If IsNothing(drTrade) Then
                                ' A trade id that dtTrades no longer holds is cleared and saved,
                                ' and the user is asked to assign a trade and run again.
                                drx("TdeId") = DBNull.Value
                                modPrirolio.UpdateDatatable(cosMoDt, cosMoAd, "")

                                StopWaitForm()
                                XtraMessageBox.Show("Trade has been deleted, cleared value, Assign Trade and try again.", "Add Work Task To Library", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Exit Sub
                            End If
                        End If

                    End If

                    dr = StandardModule.dtCostItemLibrary.NewRow

                    ' drTrade is set on both paths that reach here: the picker's focused row or
                    ' the dtTrades lookup.
                    newTradeCode = drTrade.Item("TdeCode")

                    drx("TdeId") = newTradeId

                    dr.Item("TradeCode") = newTradeCode

                    dr.Item("CmoCosLibDe") = drx.Item("CmoCosMaDe")
                    dr.Item("CmoCosLibUm") = drx.Item("CmoCosMaQ1Um")
                    dr.Item("CmoCosLibQ1Hr") = drx.Item("CmoCosQtyHr")

                    dr.Item("CmoCostPlugLabUp") = drx.Item("CmoCostPlugLabUp")
                    dr.Item("CmoCostPlugEqpUp") = drx.Item("CmoCostPlugEqpUp")
                    dr.Item("CmoCostPlugMatUp") = drx.Item("CmoCostPlugMatUp")
                    dr.Item("CmoCostPlugSubUp") = drx.Item("CmoCostPlugSubUp")
                    dr.Item("CmoCostPlugOthUp") = drx.Item("CmoCostPlugOthUp")
                    dr.Item("CmoCosSource") = drx.Item("CmoCosSource")
                    ' Sources 1 and 2, and any other value, are copied unchanged. Source 3 is
                    ' stored as 2 with the quote prices replacing the plug prices. For example,
                    ' source 3 with a sub quote of 40 and a mat quote of 15 gives a library row
                    ' with source 2, sub plug 40 and mat plug 15.
                    Select Case drx.Item("CmoCosSource")
                        Case 1
                            'use sub cost
                        Case 2
                            'skip
                        Case 3
                            'Assign Sub to Mat
                            dr.Item("CmoCosSource") = 2
                            dr.Item("CmoCostPlugSubUp") = drx.Item("CmoCostQuoteSubUp")
                            dr.Item("CmoCostPlugMatUp") = drx.Item("CmoCostQuoteMatUp")
                    End Select

                    dr.Item("CmoCosLibTde") = newTradeId
                    ' The saved row keeps the id the database gives it (the library's adapter reads
                    ' it back), and that id is written back to the cost model row.
                    cosItemIdWp = GetMaxValue("cmocoslib", "CmoCosLibId", 10000)
                    'assign to new group
                    dr.Item("CmoCosLibCc") = itmDescription
                    ' The key is filled before Rows.Add so the row can enter the keyed table, and
                    ' Add throws if that key already exists there.
                    dr.Item("CmoCosLibId") = cosItemIdWp

                    StandardModule.dtCostItemLibrary.Rows.Add(dr)

                    'save data
                    UpdateCosLibrary()
                    cosItemIdWp = dr.Item("CmoCosLibId")

                    'assign libraryid
                    drx.Item("CmoCosLIbId") = cosItemIdWp
                Else
                    StopWaitForm()
                    ' Overwriting keeps the existing library row and its id. Description, unit,
                    ' hours, plug prices and source are replaced, while the row's trade and any
                    ' source-3 remapping are left as they are.
                    Dim resultp As Integer = XtraMessageBox.Show("Work Task Already Exists.  Do you want To overwrite existing item?", "Add Work Task To Library", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If resultp = vbYes Then
                        StartWaitForm("Updating Work Task Library", "Loading...")
                        cosItemIdWp = dr.Item("CmoCosLibId")

                        dr.Item("CmoCosLibDe") = drx.Item("CmoCosMaDe")
                        dr.Item("CmoCosLibUm") = drx.Item("CmoCosMaQ1Um")
                        dr.Item("CmoCosLibQ1Hr") = drx.Item("CmoCosQtyHr")

                        dr.Item("CmoCostPlugLabUp") = drx.Item("CmoCostPlugLabUp")
                        dr.Item("CmoCostPlugEqpUp") = drx.Item("CmoCostPlugEqpUp")
                        dr.Item("CmoCostPlugMatUp") = drx.Item("CmoCostPlugMatUp")
                        dr.Item("CmoCostPlugSubUp") = drx.Item("CmoCostPlugSubUp")
                        dr.Item("CmoCostPlugOthUp") = drx.Item("CmoCostPlugOthUp")
                        dr.Item("CmoCosSource") = drx.Item("CmoCosSource")
                        'delete resources from lib
                        Dim cmoRes() As DataRow = dr.GetChildRows("cmocoslib_cmoresma_lib") 'for delete
                        For Each crs In cmoRes
                            crs.Delete()
                        Next
                        'save data

                        UpdateCosLibrary()
                    Else
                        ' Answering No ends the whole batch, so selections after this one are not
                        ' sent.
                        Exit Sub
                    End If
                End If 'check if new Item

                ' A new connection is opened for each task, and each resource INSERT runs on its
                ' own with no transaction. If one insert fails, the rows already inserted for that
                ' task stay in the database.
                Using cn As New MySqlConnection(CaltaBex.modPrirolio.csPrirolio)
                    cn.Open()
                    'update resources
                    Dim svRows() As DataRow = drx.GetChildRows("cmocosma_cmoresma") 'for resources/mat sub oth and stocks waste)

                    For Each row As DataRow In svRows
                        Dim resId As Integer = row.Item("CmoResLiId")
                        Dim RQty As Decimal = row.Item("CmoResQty")
                        Dim RParentQtyRatio As Decimal = If(drx.Item("CmoCosMaQ1") = 0, 0D, row.Item("CmoResQty") / drx.Item("CmoCosMaQ1"))

                        ' When ProductionBased is 0 the inserted quantity is the stored
                        ' ParentQtyRatio, otherwise it is the absolute CmoResQty. For example,
                        ' quantity 8 and ratio 0.5 insert 0.5 when not production based and 8 when
                        ' production based. ParentQtyRatio is always sent as stored.
                        If row.Item("ProductionBased") = 0 Then
                            RQty = row.Item("ParentQtyRatio")
                        Else
                            RQty = row.Item("CmoResQty")
                        End If

                        Dim crStr As String = "INSERT INTO worktask_resources(WorkTaskId,ResourceId,ResourceQty,ParentQtyRatio,Notes) VALUES
                                                                    (@WorkTaskId,@ResourceId,@ResourceQty,@ParentQtyRatio,@Notes)"

                        Dim crCmd As New MySqlCommand(crStr, cn)
                        crCmd.Parameters.AddWithValue("@WorkTaskId", cosItemIdWp)
                        crCmd.Parameters.AddWithValue("@ResourceId", resId)
                        crCmd.Parameters.AddWithValue("@ResourceQty", RQty)
                        crCmd.Parameters.AddWithValue("@ParentQtyRatio", row.Item("ParentQtyRatio"))
                        crCmd.Parameters.AddWithValue("@Notes", row.Item("Notes"))
                        crCmd.ExecuteNonQuery()
                    Next
                End Using


                ' Hours are copied again just before CalcCrew_LibCosLabEqp so the crew labor and
                ' equipment values are worked out from the cost model's current hours. The library
                ' is then saved, followed by the cost model row with its new trade and library id.
                dr.Item("CmoCosLibQ1Hr") = drx.Item("CmoCosQtyHr")
                'adjust qyt factor for parts
                CostModel.CalcCrew_LibCosLabEqp(dr)

                UpdateCosLibrary()
                'update labor /eqp
                'save data
                UpdateDatatable(cosMoDt, cosMoAd, "")
            Next

        Finally
            dgv.EndDataUpdate()
            StopWaitForm()
        End Try
    End Sub


    ''' <summary>
    ''' The session variables are set on the same open connection as the procedure call because
    ''' MySQL user variables last only for one session. The procedure's scalar result is not
    ''' checked. Errors are shown in a message box and not rethrown, so callers carry on after a
    ''' failure.
    ''' </summary>
    Public Sub CreateCostDbWorkTask(ItemId As Integer)
        Try
            Using cn As New MySqlConnection(CaltaBex.modPrirolio.csPrirolio)
                cn.Open()
                'Logged in user variable first
                Using userVarCmd As New MySqlCommand()
                    userVarCmd.Connection = cn
                    userVarCmd.CommandText = "
            SET @app_userid = @userid;
            SET @app_username = @username;
        "
                    userVarCmd.Parameters.AddWithValue("@userid", CaltaBex.modPrirolio.CurUserId)
                    userVarCmd.Parameters.AddWithValue("@username", CaltaBex.modPrirolio.CurUserName)
                    userVarCmd.ExecuteNonQuery()
                End Using

                Using strCmd As New MySqlCommand("Prirolio_CreateCostDbWorkTask", cn)
                    strCmd.CommandType = CommandType.StoredProcedure
                    strCmd.Parameters.AddWithValue("@p_ItemId", ItemId)

                    Dim result = strCmd.ExecuteScalar()
                End Using
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("An error occurred while creating the Work Task: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub CreateWorkTaskGroup(PayItemId As Integer)
        Try
            Dim dtPayItem As New DataTable
            Dim adPayItem As New MySqlDataAdapter

            Dim strGetMaxId As String = "SELECT * FROM cmopayma WHERE CmoPayId = @CmoPayId"
            ' The @CmoPayId parameter is attached to the adapter's select command after
            ' LoadDataTable, and the table is filled by FillDatatable below, so the fill runs with
            ' the parameter in place.
            LoadDataTable(dtPayItem, adPayItem, strGetMaxId, False)
            adPayItem.SelectCommand.Parameters.AddWithValue("@CmoPayId", PayItemId)

            Using cn As New MySqlConnection(CaltaBex.modPrirolio.csPrirolio)

                FillDatatable(dtPayItem, adPayItem, False)

                ' An unknown PayItemId leaves the table empty, and Rows(0) then throws, which the
                ' Catch block reports as an error message.
                Dim drPayItem As DataRow = dtPayItem.Rows(0)

                Dim payDe As String = drPayItem.Item("CmoPayDe")
                ' A DBNull library id becomes 0 before the existence check, and a DBNull trade is
                ' turned into 0 the same way below.
                Dim cosLibId As Integer = If(IsDBNull(drPayItem.Item("CmoPayLibId")), 0, Convert.ToInt32(drPayItem.Item("CmoPayLibId")))

                If modPlanswift.WorkTaskGroupExists(cosLibId) Then
                    Dim result1 As Integer = XtraMessageBox.Show("Work Task Already Exists.  Do you want To overwrite existing item?", "Add Work Task To Library", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result1 = vbNo Then
                        Exit Sub
                    End If
                End If

                Dim TradeId As Integer = If(IsDBNull(drPayItem.Item("TdeId")), 0, Convert.ToInt32(drPayItem.Item("TdeId")))

                cn.Open()
                ' A pay item with no trade opens the trade picker, and cancelling it or choosing
                ' nothing or the new-item row ends the method without calling the procedure.
                If TradeId = 0 Then
                    StopWaitForm()
                    Using tdeSetup As New frmTdeSetup
                        tdeSetup.Text = "Select Trade: " & payDe
                        tdeSetup.formType = "Dialog"
                        Dim result As DialogResult = tdeSetup.ShowDialog()
                        If result = Windows.Forms.DialogResult.OK Then
                            If IsNothing(tdeSetup.tlsTrades.GetFocusedDataRow) Then Exit Sub
                            If tdeSetup.tlsTrades.IsNewItemRow(tdeSetup.tlsTrades.FocusedNode) Then Exit Sub
                            StartWaitForm("Sending Work Task to Library", "Loading...")
                            Dim tdeDr As DataRow = tdeSetup.tlsTrades.GetFocusedDataRow
                            TradeId = tdeDr.Item("TdeId")

                            'save tradeid to cmopayma
                            drPayItem.Item("TdeId") = TradeId
                            UpdateDatatable(dtPayItem, adPayItem, "")
                        Else
                            Exit Sub
                        End If
                    End Using
                End If

                'Logged in user variable first
                Using userVarCmd As New MySqlCommand()
                    userVarCmd.Connection = cn
                    userVarCmd.CommandText = "
            SET @app_userid = @userid;
            SET @app_username = @username;
        "
                    userVarCmd.Parameters.AddWithValue("@userid", CaltaBex.modPrirolio.CurUserId)
                    userVarCmd.Parameters.AddWithValue("@username", CaltaBex.modPrirolio.CurUserName)
                    userVarCmd.ExecuteNonQuery()
                End Using

                Using strCmd As New MySqlCommand("Prirolio_CreateWorkTaskGroup", cn)
                    strCmd.CommandType = CommandType.StoredProcedure
                    strCmd.Parameters.AddWithValue("@p_PayItemId", PayItemId)

                    Dim result = strCmd.ExecuteScalar()
                    ' A Nothing or DBNull scalar is treated as a failure and is reported through
                    ' the same error message as any other exception.
                    If result Is Nothing OrElse IsDBNull(result) Then
                        Throw New Exception("Stored procedure did not return a WorkTaskGroupId.")
                    End If

                End Using
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("An error occurred while creating the Work Task Group: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Works like SendCosItemToLibraryFromHistory for each selected row, finding the library row
    ''' and settling the trade. The copy itself is left to CreateCostDbWorkTask. After the loop the
    ''' caller's dtCostItem is refilled from the database.
    ''' </summary>
    Public Sub SendWorkTaskToCostDB(dgv As GridView, dtCostItem As DataTable, taCostItem As MySqlDataAdapter)
        LoadCostItemLibrary()
        'walk down the list selected

        'PayItem  = cost item library
        'work task = work task group (task id = cosmalibid)= group by description
        '           work task group

        'resources =  ri's
        Dim newItmforLib As Boolean = False
        Dim newTradeId As Integer = 0
        Dim dr As DataRow = Nothing
        Dim newTradeCode As String = ""

        newItmforLib = True

        StartWaitForm("Sending Work Task to Cost DB", "Loading...")

        'add costitem to list
        Dim selGridRows As New ArrayList
        Dim selections() As Integer = dgv.GetSelectedRows

        For i = 0 To selections.Length - 1 Step 1
            Dim n As Integer = selections(i)
            If Not n < 0 Then
                selGridRows.Add(dgv.GetDataRow(n))
            End If
        Next

        Try
            For i = 0 To selGridRows.Count - 1 Step 1
                Dim drserv As DataRow = selGridRows(i)
                Dim cosItemId As Integer = drserv.Item("CmoCosMaId")
                Dim cosItemDe As String = drserv.Item("CmoCosMaDe")

                Dim cosLifRow As DataRow = Nothing
                If StandardModule.dtCostItemLibrary.Rows.Count = 0 Then
                Else
                    cosLifRow = StandardModule.dtCostItemLibrary.Rows.Find(drserv.Item("CmoCosLibId"))
                End If

                ' A DBNull trade becomes 0 here, and the DBNull check below then tells an unset
                ' trade apart from one that dtTrades does not hold.
                newTradeId = If(drserv.Item("TdeId") Is DBNull.Value, 0, drserv.Item("TdeId"))

                If cosLifRow Is Nothing Then
                    drserv.Item("CmoCosLibId") = DBNull.Value
                    UpdateDatatable(dtCostItem, taCostItem, "")

                    ' Entered when there is no trade or the trade id is not in dtTrades. DBNull
                    ' opens the picker, while a set id that is not found gets Nothing from Find
                    ' again and is cleared.
                    If newTradeId = 0 OrElse IsNothing(dtTrades.Rows.Find(newTradeId)) Then
                        If IsDBNull(drserv.Item("TdeId")) Then 'Not associated with a Trade
                            'prompt for trade assignmnet
                            StopWaitForm()
                            Using tdeSetup As New frmTdeSetup
                                tdeSetup.Text = "Select Trade: " & cosItemDe
                                tdeSetup.formType = "Dialog"
                                Dim resultp As DialogResult = tdeSetup.ShowDialog()
                                If resultp = Windows.Forms.DialogResult.OK Then
                                    If IsNothing(tdeSetup.tlsTrades.GetFocusedDataRow) Then Exit Sub
                                    If tdeSetup.tlsTrades.IsNewItemRow(tdeSetup.tlsTrades.FocusedNode) Then Exit Sub
                                    StartWaitForm("Sending Work Task to Library", "Loading...")
                                    dr = tdeSetup.tlsTrades.GetFocusedDataRow
                                    newTradeId = dr.Item("TdeId")
                                    drserv.Item("TdeId") = newTradeId

                                    UpdateDatatable(dtCostItem, taCostItem, "")
                                Else
                                    Exit Sub
                                End If
                            End Using
                        Else
                            'get trade
                            dr = dtTrades.Rows.Find(newTradeId)

                            If IsNothing(dr) Then
                                drserv("TdeId") = DBNull.Value
                                dgv.EndDataUpdate()
                                UpdateDatatable(dtCostItem, taCostItem, "")


                                StopWaitForm()
                                XtraMessageBox.Show("Trade has been deleted, cleared value, Assign Trade and try again.", "Add Work Task To Library", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Exit Sub
                            End If
                        End If
                    End If

                    ' Both branches call the same procedure, so the overwrite question only
                    ' decides whether it runs. Answering No ends the whole batch.
                    CreateCostDbWorkTask(cosItemId)
                Else
                    StopWaitForm()

                    Dim result As Integer = XtraMessageBox.Show("Work Task Already Exists.  Do you want To overwrite existing item?", "Add Work Task To Library", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result = vbYes Then
                        StartWaitForm("Updating Work Task Library", "Loading...")
                        CreateCostDbWorkTask(cosItemId)
                    Else
                        Exit Sub
                    End If
                End If

                ' The library is refreshed after each task, before the next row's library lookup.
                RefreshCostItemLibrary(False)
            Next

            ' The refill is skipped when any Exit Sub leaves the loop early.
            FillDatatable(dtCostItem, taCostItem, False)

        Finally
            StopWaitForm()
        End Try
    End Sub


End Module
