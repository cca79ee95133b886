' Wraps the MySQL stored procedures that recalculate, copy, import, award and duplicate estimate
' items, with one method per procedure. Each method opens its own connection from csPrirolio, runs
' a single procedure and lets its Using block close the connection, so no connection or
' transaction spans two calls. A caller that needs a recalculation after a change must make that
' second call itself. Several calls also pass the value of CurUserId as their last argument. Most
' failures are shown in a DevExpress message box and not rethrown, so the Sub methods give the
' caller no sign that a call failed.
Imports DevExpress.XtraEditors
Imports MySqlConnector

Public Class clsCostModel
    Public Shared csPrirolioCostModel As String

    ''' <summary>
    ''' Runs the fuel-rate procedure for one estimate of a project. Any failure, including a failed
    ''' Open, ends in the message box, and the method then returns normally.
    ''' </summary>
    Public Shared Sub ExecuteCalcFuelRate(ProjectId As Integer, EstimateId As Integer)
        Try
            ' The Using block disposes the connection when Open or the call throws, and this
            ' happens before the Catch body runs.
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                ' Integer arguments are formatted into the CALL text. For example, ProjectId 12
                ' and EstimateId 3 give "CALL Prirolio_CalcProjectFuelRates(12,3)".
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CalcProjectFuelRates(" & ProjectId & "," & EstimateId & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The id and the value of CurUserId are the two procedure arguments, formatted into the CALL
    ''' text the same way as in the fuel-rate call.
    ''' </summary>
    Public Shared Sub ExecuteSyncProposalItems(Id As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_SyncProposalItems(" & Id & "," & CurUserId & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Shared Sub ExecuteCopyPayItem(ItemId As Integer, PrjId As Integer, ChangeOrderId As Integer,
                                         PayItemIncrement As Integer, Optional NewQuantity As Decimal = 0)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Using dbCmd As New MySqlCommand("Prirolio_CopyPayItem", dbConnection)
                    dbCmd.CommandType = CommandType.StoredProcedure
                    dbCmd.Parameters.AddWithValue("@p_PayItemId", ItemId)
                    dbCmd.Parameters.AddWithValue("@p_ProjectId", PrjId)
                    dbCmd.Parameters.AddWithValue("@p_ChangeOrderId", ChangeOrderId)
                    dbCmd.Parameters.AddWithValue("@p_NewQuantity", NewQuantity)
                    dbCmd.Parameters.AddWithValue("@p_PayNoSeq", PayItemIncrement)
                    dbCmd.Parameters.AddWithValue("@p_UserId", CurUserId)

                    ' Declared as an Int32 output so that the procedure's new-id argument has a
                    ' binding. The method returns nothing, so callers get no id from this call.
                    Dim newIdParam As New MySqlParameter("@p_NewCmoPayId", MySqlDbType.Int32)
                    newIdParam.Direction = ParameterDirection.Output
                    dbCmd.Parameters.Add(newIdParam)
                    dbCmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error " & ex.Message, "Error", 0, MessageBoxIcon.Error)
            ' After the error is shown, the project detail calculation runs for the same project
            ' and change order with its default pay item text "%". That method opens its
            ' connection outside its own Try, so a connection failure there escapes this Catch and
            ' reaches the caller.
            ExecuteCalcProjectDetails(PrjId, ChangeOrderId)
        End Try
    End Sub

    Public Function ExecuteImportWorkTaskGroup(ItemId As Integer, PrjId As Integer, ChangeOrderId As Integer,
                                               PayItemIncrement As Integer, Optional NewQuantity As Decimal = 0,
                                                Optional RouteMiles As Decimal = 0, Optional RouteDurationMinutes As Decimal = 0) As Object
        Dim _FirstInsertedId As Integer = 0
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Using dbCmd As New MySqlCommand("Prirolio_ImportWorkTaskGroup", dbConnection)

                    dbCmd.CommandType = CommandType.StoredProcedure
                    dbCmd.Parameters.AddWithValue("@p_PayItemId", DBNull.Value)
                    dbCmd.Parameters.AddWithValue("@p_WorkTaskGroupId", ItemId)
                    dbCmd.Parameters.AddWithValue("@p_ProjectId", PrjId)
                    dbCmd.Parameters.AddWithValue("@p_ChangeOrderId", ChangeOrderId)
                    dbCmd.Parameters.AddWithValue("@p_NewQuantity", NewQuantity)
                    dbCmd.Parameters.AddWithValue("@p_PayNoSeq", PayItemIncrement)
                    dbCmd.Parameters.AddWithValue("@p_UserId", CurUserId)
                    ' The route mileage and duration default to 0 when the caller gives none.
                    dbCmd.Parameters.AddWithValue("@opt_RouteMiles", RouteMiles)
                    dbCmd.Parameters.AddWithValue("@opt_RouteDurationMinutes", RouteDurationMinutes)
                    ' The value returned is the key that the procedure selects back, read with
                    ' ExecuteScalar. It stays 0 when the call throws or no key comes back.
                    Dim firstIdResult As Object = dbCmd.ExecuteScalar()
                    ' A missing result (Nothing) and a NULL column both leave the id at 0. Any
                    ' other value goes through Convert.ToInt32, so a Long 15 or the string "15"
                    ' gives 15.
                    If firstIdResult IsNot Nothing AndAlso Not IsDBNull(firstIdResult) Then
                        _FirstInsertedId = Convert.ToInt32(firstIdResult)
                    End If

                End Using

            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error " & ex.Message, "Error", 0, MessageBoxIcon.Error)
            ' Same recovery as in ExecuteCopyPayItem. The caller then gets 0 unless the id was
            ' already set before the exception.
            ExecuteCalcProjectDetails(PrjId, ChangeOrderId)

        End Try
        Return _FirstInsertedId
    End Function

    ''' <summary>
    ''' The placeholders sit inside the CALL text instead of using a StoredProcedure command type.
    ''' The driver substitutes each added parameter's value for the placeholder with the same name.
    ''' </summary>
    Public Shared Sub ExecuteCostItemTakeoff(ItemId As Integer, LibraryItem As Integer, ProjectId As Integer,
                                             ChangeOrderId As Integer, Optional NewQuantity As Decimal = 0)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CostItemTakeoff(@p_ItemId,@p_LibraryItem,@p_ProjectId,@p_ChangeOrderId,@p_NewQuantity,@p_UserId,@p_NewCmoCosMaId)", dbConnection)
                dbCmd.Parameters.AddWithValue("@p_ItemId", ItemId)
                dbCmd.Parameters.AddWithValue("@p_LibraryItem", LibraryItem)
                dbCmd.Parameters.AddWithValue("@p_ProjectId", ProjectId)
                dbCmd.Parameters.AddWithValue("@p_ChangeOrderId", ChangeOrderId)
                dbCmd.Parameters.AddWithValue("@p_NewQuantity", NewQuantity)
                dbCmd.Parameters.AddWithValue("@p_UserId", CurUserId)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error " & ex.Message, "Error", 0, MessageBoxIcon.Error)
            ' Recalculates the project and change order after a failure, as the copy and import
            ' calls do.
            ExecuteCalcProjectDetails(ProjectId, ChangeOrderId)
        End Try
    End Sub

    ''' <summary>
    ''' The item list goes to the procedure as a single string argument.
    ''' </summary>
    Public Shared Sub ExecuteCopyPayItemList(ItemList As String, ProjectId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CopyPayItemList(@p_ItemList,@p_ProjectId)", dbConnection)
                ' Nothing becomes an empty string, so the procedure never receives NULL for the
                ' list.
                dbCmd.Parameters.AddWithValue("@p_ItemList", If(ItemList, ""))
                dbCmd.Parameters.AddWithValue("@p_ProjectId", ProjectId)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Shared Sub ExecuteCalcPayItemFromTotal(ItemId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CalcPayItemFromTotal(" & ItemId & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Each of these single-id calls formats the integer into the CALL text. For example, ItemId 40
    ''' gives CALL Prirolio_CalcPayItem(40).
    ''' </summary>
    Public Shared Sub ExecuteCalcPayItem(ItemId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CalcPayItem(" & ItemId & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Shared Sub ExecuteQuoteAwardItem(ItemId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                ' The item id comes first and the value of CurUserId second, the same order used
                ' by the resource-quote and unaward calls.
                Dim dbCmd As New MySqlCommand("CALL Prirolio_QuoteAwardItem(" & ItemId & "," & CurUserId & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Shared Sub ExecuteCalcResourceQuote(ItemId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CalcResourceQuote(" & ItemId & "," & CurUserId & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This method has no Try, so an exception from Open or from the procedure reaches the caller
    ''' instead of a message box. The Using block still closes the connection.
    ''' </summary>
    Public Shared Sub ExecuteQuoteUnaward(ItemId As Integer)
        Using dbConnection As New MySqlConnection(csPrirolio)
            dbConnection.Open()
            Dim dbCmd As New MySqlCommand("CALL Prirolio_QuoteUnaward(" & ItemId & "," & CurUserId & ")", dbConnection)
            dbCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The parameters are untyped, so any value is accepted and the driver infers each MySQL type
    ''' from the runtime value. PayItemId goes through CStr, so 57 is sent as "57", and when it is
    ''' omitted the text "%" is sent.
    ''' </summary>
    Public Shared Sub ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, Optional PayItemId = "%")
        Using dbConnection As New MySqlConnection(csPrirolio)
            dbConnection.Open()
            Dim dbCmd As New MySqlCommand("CALL Prirolio_CalcProjectDetails(@p_ProjectId,@p_ChangeOrderId,@p_PayItemId);", dbConnection)
            dbCmd.Parameters.AddWithValue("@p_ProjectId", ProjectId)
            dbCmd.Parameters.AddWithValue("@p_ChangeOrderId", ChangeOrderId)
            dbCmd.Parameters.AddWithValue("@p_PayItemId", CStr(PayItemId))
            ' Only the procedure call is guarded. A failure to open the connection reaches the
            ' caller, including the Catch blocks above that call this method for recovery.
            Try
                dbCmd.ExecuteNonQuery()
            Catch ex As Exception
                XtraMessageBox.Show("Error calculating project details: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' ProjectId is also untyped here, so its MySQL type follows whatever value the caller passes.
    ''' </summary>
    Public Shared Sub ExecuteCalcSoftCosts(ProjectId)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CalcSoftCosts(@p_ProjectId);", dbConnection)
                dbCmd.Parameters.AddWithValue("@p_ProjectId", ProjectId)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Error calculating soft costs: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Both integers are formatted into the CALL text, and UpdateType is passed through without any
    ''' check.
    ''' </summary>
    Public Shared Sub ExecuteCostItemPlugCalc(CostItemId As Integer, UpdateType As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CostItemPlugCalc(" & CostItemId & "," & UpdateType & ");", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The source task id is the only argument given to the project cost database update procedure.
    ''' </summary>
    Public Shared Sub ExecuteUpdateCostDbWorkTasks(SourceTaskId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_UpdateProjectCostDatabaseItems(" & SourceTaskId & ");", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' CostItemId is declared ByRef but is only read, so the caller's variable is never changed
    ''' here.
    ''' </summary>
    Public Shared Sub CalcCostItemRow(ByRef CostItemId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CalcCostItem(" & CostItemId & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The total-price and unit-price calls take the same pay item id and differ only in which
    ''' procedure they run.
    ''' </summary>
    Public Shared Sub ExecuteCalcPayItemTotalPrice(PayItemId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CalcPayItemTotalPrice(" & PayItemId & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Shared Sub ExecuteCalcPayItemUnitPrice(PayItemId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CalcPayItemUnitPrice(" & PayItemId & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the pay quantity update for one pay item. Its cost-side counterpart,
    ''' ExecuteCostQtyChange, follows below.
    ''' </summary>
    Public Shared Sub ExecutePayQtyUpdate(PayItemId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_PayQtyUpdate(" & PayItemId & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Shared Sub ExecuteCostQtyChange(ItemId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_CostQtyUpdate(" & ItemId & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Pay item counterpart of ExecuteCostItemPlugCalc, with the same argument list of two
    ''' integers.
    ''' </summary>
    Public Shared Sub ExecutePayItemPlugCalc(PayItemId As Integer, UpdateType As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Dim dbCmd As New MySqlCommand("CALL Prirolio_PayItemPlugCalc(" & PayItemId & "," & UpdateType & ")", dbConnection)
                dbCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Joins the PrjMaId and PrjMaDe columns of the row with one space, so a row holding 12 and
    ''' "Bridge" gives "12 Bridge". If the row lacks either column, DataRow.Item throws, and nothing
    ''' here catches it.
    ''' </summary>
    Public Shared Function GetPrjNuDesc(dr_PrjInfo As DataRow) As String
        Dim strPrjNuDesc As String
        strPrjNuDesc = dr_PrjInfo.Item("PrjMaId") & " " & dr_PrjInfo.Item("PrjMaDe")
        Return strPrjNuDesc
    End Function

End Class

''' <summary>
''' Module members can be called without qualification. Both methods duplicate one record by id
''' through a StoredProcedure command and pass the value of CurUserId.
''' </summary>
Public Module modCostDB

    Public Sub ExecuteDuplicateWorkTaskGroup(ItemId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Using dbCmd As New MySqlCommand("Prirolio_DuplicateWorkTaskGroup", dbConnection)
                    dbCmd.CommandType = CommandType.StoredProcedure

                    dbCmd.Parameters.AddWithValue("@p_WorkTaskGroupId", ItemId)
                    dbCmd.Parameters.AddWithValue("@p_UserId", CurUserId)
                    dbCmd.ExecuteNonQuery()

                End Using
            End Using
        Catch ex As Exception
            ' Errors use a plain "Error: " prefix, and no recalculation follows a failure.
            XtraMessageBox.Show("Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)

        End Try
    End Sub

    Public Sub ExecuteDuplicateWorkTask(ItemId As Integer)
        Try
            Using dbConnection As New MySqlConnection(csPrirolio)
                dbConnection.Open()
                Using dbCmd As New MySqlCommand("Prirolio_DuplicateWorkTask", dbConnection)
                    dbCmd.CommandType = CommandType.StoredProcedure

                    ' The work task id is sent under @p_WorkTaskId, not the group parameter used
                    ' in ExecuteDuplicateWorkTaskGroup.
                    dbCmd.Parameters.AddWithValue("@p_WorkTaskId", ItemId)
                    dbCmd.Parameters.AddWithValue("@p_UserId", CurUserId)
                    dbCmd.ExecuteNonQuery()

                End Using
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Error: " & ex.Message, "Error", 0, MessageBoxIcon.Error)

        End Try
    End Sub

End Module
