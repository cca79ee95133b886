' Holds shared state and helpers for a cost model of pay items, the work tasks (cost items) under
' them and the resources under those, plus library copies of all three. Most calculations are
' delegated to stored procedures or to clsCostModel and clsEstLibCostModel by id. The helpers here
' mostly open a short-lived connection from the shared connection string, seed DataTable column
' defaults, copy rows between DataTables and save them through their adapters. Grid edits enter
' through CalcPayItemDataRow and UpdateResourceFromGrid. Copy and paste go through the DT_Copied
' tables, which CopyPayItems and the LoadCopied methods refill before the Paste methods read them.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex

''' <summary>
''' Module-level fields are shared by every form that uses these helpers, so a value set by one
''' caller, such as idList or copyMode, stays visible to the next caller.
''' </summary>
Module CostModel
    ''' <summary>
    ''' Fiscal cycle table and adapter, with rilFiscalCycles as the repository editor for them.
    ''' Nothing in this module fills or binds them.
    ''' </summary>
    Public dtFiscalCycles As New DataTable

    Public taFiscalCycles As New MySqlDataAdapter
    ''' <summary>
    ''' Each costing mode has a pair of colors, a lighter one and a darker one.
    ''' </summary>
    Public costingModeColor As Color = Color.FromArgb(89, 135, 214)
    Public costingModeColor2 As Color = Color.FromArgb(7, 59, 150)
    Public copyMode As String
    Public CostItemTakeoff As diaWorkTaskTakeoff
    ''' <summary>
    ''' The DataSet behind UpdateCorPayItems, which adds its three tables and their relations here.
    ''' </summary>
    Public dt_cmosysgridlayouts As DataTable
    Dim ds_WoPayItemUpdate As New DataSet
    ''' <summary>
    ''' Select text and storage for the work task import table, which LoadCostItemLibrary fills into
    ''' DS_CompanyData under the name "cmocoslibimport".
    ''' </summary>
    Public sqlWorkTaskImport As String
    Public dtWorkTaskImport As New DataTable
    Public taWorkTaskImport As New MySqlDataAdapter
    Public dtSelectedResources As New DataTable
    ''' <summary>
    ''' Starting query that matches only resource library rows whose CmoResLiUi is 0.
    ''' ResourceSelection later reads dtSelectedResources to get the resources to add.
    ''' </summary>
    Public sqlSelectedResources As String = "SELECT * FROM cmoresli WHERE CmoResLiUi=0"
    Public taSelectedResources As New MySqlDataAdapter
    ''' <summary>
    ''' The CmoPayId values that CopyPayItems last collected from a grid selection. CopyPayItems
    ''' replaces the whole list on each call.
    ''' </summary>
    Public idList As List(Of Object)
    Public overheadModeColor As Color = Color.LightGray
    Public overheadModeColor2 As Color = Color.DimGray
    Public payItemUPColColor As Color = Color.LightGreen
    Public PayItemTakeoff As diaWorkTaskGroupTakeoff
    Public payItemModeColor As Color = Color.Gold
    Public payItemModeColor2 As Color = Color.Goldenrod
    Public pricingModeColor As Color = Color.LightGreen
    Public pricingModeColor2 As Color = Color.Green
    Public rilFiscalCycles As New RepositoryItemGridLookUpEdit

    ''' <summary>
    ''' Pay item, cost item and resource tables for rows with CorMaId 0. Only UpdateCorPayItems
    ''' fills them and links them together.
    ''' </summary>
    Private DT_CmoCosMaCor As New DataTable

    Private DT_CmoPayMaCor As New DataTable

    Private DT_CmoResMaCor As New DataTable

    Private shift As Integer = 8
    ''' <summary>
    ''' Set outside this module. Nothing here reads it.
    ''' </summary>
    Public TradeCodePrefixLength As Integer
    Private TA_CmoCosMaCor As New MySqlDataAdapter

    Private TA_CmoPayMaCor As New MySqlDataAdapter

    Private TA_CmoResMaCor As New MySqlDataAdapter

    Private cmd_CmoCosMaCor As MySqlCommand

    Private cmd_CmoPayMaCor As MySqlCommand

    Private cmd_CmoResMaCor As MySqlCommand

    Private sqlCmoCosMaCor As String

    Private sqlCmoPayMaCor As String

    Private sqlCmoResMaCor As String

    ''' <summary>
    ''' Imports a work task group into a project through a stored procedure and returns the new pay
    ''' item id, or 0 when the call fails or returns no row. The optional quantity and route values
    ''' are passed as 0 when they are omitted.
    ''' </summary>
    Function ExecuteImportWorkTaskGroup(ItemId As Integer, PrjId As Integer, ChangeOrderId As Integer, PayItemIncrement As Integer, Optional NewQuantity As Decimal = 0, Optional RouteMiles As Decimal = 0, Optional RouteDurationMinutes As Decimal = 0)
        Dim PayItemId As Integer = 0
        Try
            Using dc As New MySqlConnection(csPrirolio)
                dc.Open()

                ' The stored procedure gets its inputs by parameter name, so every name added
                ' below must match the procedure's declared parameters.
                Using cmd As New MySqlCommand("Prirolio_ImportWorkTaskGroup", dc)
                    cmd.CommandType = CommandType.StoredProcedure

                    ' Input Parameters
                    cmd.Parameters.AddWithValue("@p_PayItemId", DBNull.Value)
                    cmd.Parameters.AddWithValue("@p_WorkTaskGroupId", ItemId)
                    cmd.Parameters.AddWithValue("@p_ProjectId", PrjId)
                    cmd.Parameters.AddWithValue("@p_ChangeOrderId", ChangeOrderId)
                    cmd.Parameters.AddWithValue("@p_NewQuantity", NewQuantity)
                    cmd.Parameters.AddWithValue("@p_PayNoSeq", PayItemIncrement)
                    cmd.Parameters.AddWithValue("@p_UserId", CurUserId)
                    cmd.Parameters.AddWithValue("@opt_RouteMiles", RouteMiles)
                    cmd.Parameters.AddWithValue("@opt_RouteDurationMinutes", RouteDurationMinutes)

                    Using rd As MySqlDataReader = cmd.ExecuteReader()
                        If rd.Read() Then
                            ' Only the first row of the result is read. If there is no row,
                            ' PayItemId stays 0, and callers see the same 0 as on failure.
                            PayItemId = CInt(rd("PayItemId"))
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' On any error the user sees the message. The project details are then recalculated
            ' with "%" as the third argument before 0 is returned.
            XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            clsCostModel.ExecuteCalcProjectDetails(PrjId, ChangeOrderId, "%")
        End Try
        Return PayItemId
    End Function
    ''' <summary>
    ''' Stores a drawing note in CmoPayCl of a single pay item. A null, empty or whitespace-only
    ''' note is written as SQL NULL, never as an empty string.
    ''' </summary>
    Sub UpdateCmoPayCl(payItemId As Integer, dwgNote As String)
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()

            Dim sql As String = "UPDATE cmopayma pay SET pay.CmoPayCl = @DwgNote WHERE pay.CmoPayId = @PayItemId;"
            Using cmd As New MySqlCommand(sql, dc)
                cmd.Parameters.Add("@DwgNote", MySqlDbType.VarString).Value = If(String.IsNullOrWhiteSpace(dwgNote), DBNull.Value, dwgNote)
                cmd.Parameters.Add("@PayItemId", MySqlDbType.Int32).Value = payItemId
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Reacts to an edit of one pay item grid cell. The column tag is checked first, then the field
    ''' name, and the matching recalculation or lookup runs. Changes to dt are saved through ta in
    ''' the branches that write back to the database.
    ''' </summary>
    Sub CalcPayItemDataRow(drPayItem As DataRow,
                           colFieldName As String,
                           colTag As String,
                           dt As DataTable,
                           ta As MySqlDataAdapter,
                           dtPrjQuantity As DataTable)
        Dim PayItemId As Integer = drPayItem("CmoPayId")
        Dim PayItemQty As Decimal = drPayItem("CmoPayQt")

        ' A tag of "10" or "20" selects plug calculation mode 1 or 2 and ends the method. For
        ' those columns the field name is never looked at.
        Select Case colTag
            Case "10"
                Call clsCostModel.ExecutePayItemPlugCalc(PayItemId, 1)
                Exit Sub
            Case "20"
                Call clsCostModel.ExecutePayItemPlugCalc(PayItemId, 2)
                Exit Sub
        End Select

        Select Case colFieldName
            ' The unit price becomes allocated unit cost plus markup per unit, with a null treated
            ' as 0. For example, 12.50 + 2.50 gives 15.00, which is written to CmoPayUp. The total
            ' is then recalculated from that stored unit price.
            Case "MarkupUnitAmount"

                Dim allocatedUnitCost As Decimal =
                        If(IsDBNull(drPayItem("AllocatedUnitCost")), 0D,
                            Convert.ToDecimal(drPayItem("AllocatedUnitCost")))

                Dim markupUnitAmount As Decimal =
                        If(IsDBNull(drPayItem("MarkupUnitAmount")), 0D,
                            Convert.ToDecimal(drPayItem("MarkupUnitAmount")))

                Dim CmoPayUp As Decimal = allocatedUnitCost + markupUnitAmount

                Dim updateQuery =
                        "UPDATE cmopayma SET CmoPayUp = @CmoPayUp WHERE CmoPayId = @CmoPayId"

                ' The row is written straight to the database and not through ta, so the in-memory
                ' row keeps its old CmoPayUp until it is reloaded.
                Using dc As New MySqlConnection(csPrirolio)
                    Using cmd As New MySqlCommand(updateQuery, dc)
                        cmd.Parameters.AddWithValue("@CmoPayUp", CmoPayUp)
                        cmd.Parameters.AddWithValue("@CmoPayId", PayItemId)
                        dc.Open()
                        cmd.ExecuteNonQuery()
                    End Using
                End Using

                Call clsCostModel.ExecuteCalcPayItemTotalPrice(PayItemId)

            ' Price edits run in both directions. A unit price edit recalculates the total, and a
            ' total edit recalculates the unit price.
            Case "CmoPayUp"
                Call clsCostModel.ExecuteCalcPayItemTotalPrice(PayItemId)


            Case "CmoPayTot"
                Call clsCostModel.ExecuteCalcPayItemUnitPrice(PayItemId)


            ' Linking to a library pay item copies its trade, description and unit of measure into
            ' the row. Clearing the link copies nothing and keeps the current values. The lookup
            ' uses the primary key of the library pay item table.
            Case "CmoPayLibId"
                If IsDBNull(drPayItem("CmoPayLibId")) Then

                Else
                    Dim dr As DataRow = clsEstLibCostModel.DT_CmoPayMa.Rows.Find(drPayItem("CmoPayLibId"))
                    drPayItem("TdeId") = dr("TdeId")
                    drPayItem("CmoPayDe") = dr("CmoPayDe")
                    drPayItem("CmoPayUm") = dr("CmoPayUm")

                End If

            ' Quantity changes go through PayQtyChange, which passes the row's id to the stored
            ' quantity update.
            Case "CmoPayQt"
                PayQtyChange(drPayItem)

            ' These plug columns need no handling here.
            Case "ManhoursPlug"

            Case "ManhoursQtyPlug"

            Case "QtyManhoursPlug"
            Case "PlugLaborRate"
            Case "PrjQuantity"
                ' A project quantity id with no match ends the branch and leaves the row as it is.
                Dim drQty As DataRow = dtPrjQuantity.Rows.Find(drPayItem("PrjQuantity"))
                If drQty Is Nothing Then
                    Exit Select
                End If

                ' When the units of measure match, the quantity is copied and saved through ta
                ' before PayQtyChange runs. This order matters because the update works on the
                ' saved database row by id.
                If drQty("UM") = drPayItem("CmoPayUm") Then
                    drPayItem("CmoPayQt") = drQty("Quantity")
                    ta.Update(dt)
                    PayQtyChange(drPayItem)
                Else
                    ' The wait form is closed first so the question is not hidden behind it.
                    bidcrm.StopWaitForm()
                    Dim diaResult As DialogResult = XtraMessageBox.Show("Prj Quantity UM does Not match Pay Item UM, are you sure you want To assign Project Qty?", "Prj Quantity", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If diaResult = DialogResult.Yes Then
                        ' Accepting takes both the quantity and the project quantity's unit of
                        ' measure, and the pay item is recalculated from its total. Declining
                        ' removes the project quantity link and saves.
                        drPayItem("CmoPayQt") = drQty("Quantity")
                        drPayItem("CmoPayUm") = drQty("UM")
                        ta.Update(dt)
                        Call clsCostModel.ExecuteCalcPayItemFromTotal(PayItemId)
                    Else
                        drPayItem("PrjQuantity") = DBNull.Value
                        ta.Update(dt)
                    End If
                End If

            Case "CmoPayCostSource"
                Call clsCostModel.ExecuteCalcPayItem(PayItemId)

            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Loads every project quantity row of one project through the shared load helper, then seeds
    ''' defaults for new rows. The defaults are the project id, a quantity of 1 and the user's
    ''' default unit of measure.
    ''' </summary>
    Sub LoadPrjQuantity(ProjectId As Integer, ByRef dt As DataTable, ByRef ta As MySqlDataAdapter)
        Dim sql As String = " SELECT * FROM prjquantity WHERE ProjectId=" & ProjectId
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            Dim cmd As New MySqlCommand(sql, dc)
            LoadDataTableCmd(ta, cmd, dt, True)
        End Using
        dt.Columns("ProjectId").DefaultValue = ProjectId
        dt.Columns("Quantity").DefaultValue = 1
        dt.Columns("UM").DefaultValue = userDefUM
    End Sub

    ''' <summary>
    ''' The window title doubles as a key. When CheckForForm reports an open form with that title,
    ''' no second editor is created for the same work task, and the wait form is closed in both
    ''' branches.
    ''' </summary>
    Sub EditCostItem(CostItemId As Integer)
        Dim formName As String = "Work Task-" & CostItemId.ToString()
        bidcrm.StartWaitForm(formName, "Loading...")
        If bidcrm.CheckForForm(formName) = True Then
            bidcrm.StopWaitForm()
        Else
            Dim frm As New frmEditCostItem
            frm.CostItemId = CostItemId
            frm.Show()
            bidcrm.StopWaitForm()
        End If
    End Sub

    ''' <summary>
    ''' The quantity and id read into locals here are not passed on. Only the row's CmoPayId goes to
    ''' clsCostModel.ExecutePayQtyUpdate.
    ''' </summary>
    Sub PayQtyChange(drPayItem As DataRow)

        Dim payQty As Decimal = 0
        payQty = drPayItem("CmoPayQt")
        Dim PayItemId As Integer = drPayItem("CmoPayId")
        Call clsCostModel.ExecutePayQtyUpdate(drPayItem("CmoPayId"))
    End Sub

    ''' <summary>
    ''' Adds one work task under payRow and saves it at once, after passing the pay item lock check
    ''' and getting a non-empty description. The new task starts with the pay item's quantity and
    ''' unit of measure, a ParentQtyRatio of 1 and zero cost, hours and production values.
    ''' </summary>
    Sub InsertCostItems(ByRef dtCostItem As DataTable, taCostItem As MySqlDataAdapter, payRow As DataRow, drPrjInfo As DataRow, Optional CostDBId As Integer = 0, Optional CostItemDescription As String = "", Optional PlanswiftImport As Boolean = False)
        Dim LibCostRow As DataRow = dtCostItem.NewRow

        ' A locked pay item first goes through PayItemLockCheck, which may unlock it after a
        ' password prompt. If it is still locked afterwards, nothing is added.
        If payRow("CmoPayUpLock") = "1" Then
            Call PayItemLockCheck(payRow, drPrjInfo)
            If payRow("CmoPayUpLock") = True Then
                Exit Sub
            End If
        End If

        Dim LibCostDes As String
        ' With no description supplied, the user is asked for one, and the pay item description is
        ' offered as the starting text. A blank answer or a cancelled prompt stops the insert.
        If CostItemDescription = "" Then
            LibCostDes = payRow("CmoPayDe")
            LibCostDes = XtraInputBox.Show("Enter Work Task Description:", "New Work Task", LibCostDes)
        Else
            LibCostDes = CostItemDescription
        End If
        If String.IsNullOrWhiteSpace(LibCostDes) Then
            XtraMessageBox.Show("Operation cancelled. Description cannot be empty.", "Cancelled", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim PrjMaId As Integer = payRow("PrjMaId")
        Dim WorkOrderId As Integer = payRow("CorMaId")
        Dim PayItemId As Integer = payRow("CmoPayId")
        Dim CostItemQty As Decimal = payRow("CmoPayQt")
        Dim PrjQty As Decimal = CostItemQty
        Dim PayItemDes As String = payRow("CmoPayDe")
        Dim PayItemUm As String = payRow("CmoPayUm")

        ' The sequence is 10 more than the highest sequence among the pay item's current tasks.
        ' For example, existing 10, 20 and 30 give 40.
        LibCostRow("CmoCosMaSeq") = GetNextCostItemSequence(payRow)
        ' A CostDBId of 0 means no library work task, so CmoCosLibId keeps its column default.
        If CostDBId = 0 Then
        Else
            LibCostRow("CmoCosLibId") = CostDBId
        End If
        LibCostRow("CmoCosMaDe") = LibCostDes
        LibCostRow("CmoCosMaQ1") = CostItemQty
        LibCostRow("CmoCosMaQ1Um") = PayItemUm
        LibCostRow("CmoCosResUp") = 0
        LibCostRow("CmoCosResTot") = 0
        LibCostRow("CmoCosMaHr") = 0
        LibCostRow("CmoCosMaCal") = 1
        LibCostRow("PrjMaId") = PrjMaId
        LibCostRow("CmoPayId") = PayItemId
        LibCostRow("ParentQtyRatio") = 1
        ' The phase is copied only when the pay item has one. Otherwise PrjPhaId keeps its
        ' default.
        If IsDBNull(payRow("CmoPaySuId")) Then
        Else
            LibCostRow("PrjPhaId") = payRow("CmoPaySuId")
        End If
        ' The user columns are set to the current user and both timestamps to the current time in
        ' MySQL text form.
        LibCostRow("AlvariaCrBy") = curUser
        LibCostRow("AlvariaMoBy") = curUser
        LibCostRow("AlvariaCrByDa") = DateTimeMySqlFormat(Now)
        LibCostRow("AlvariaMoByDa") = DateTimeMySqlFormat(Now)
        LibCostRow("CmoCosQtyHr") = 0
        LibCostRow("CmoCosDay") = 0
        LibCostRow("CmoCosQtyDay") = 0
        LibCostRow("CorMaId") = WorkOrderId

        dtCostItem.Rows.Add(LibCostRow)
        ' The id is read back after UpdateDatatable, so it is the value the row holds once it has
        ' been saved.
        UpdateDatatable(dtCostItem, taCostItem, "")

        Dim CmoCosMaId As Integer = LibCostRow("CmoCosMaId")

        If CostDBId = 0 Then
        Else
        End If

    End Sub

    ''' <summary>
    ''' Opens the takeoff dialog seeded with the pay item's quantity, or 0 when the row, the column
    ''' or its value is missing. The result is returned through diaResult. The two ByRef options are
    ''' overwritten from the dialog only when the result is OK, so on cancel they keep the caller's
    ''' values.
    ''' </summary>
    Sub WorkTaskTakeoff(ByRef drPayItem As DataRow, ByRef diaResult As DialogResult, Optional ByRef PlanswiftTakeoff As Boolean = False, Optional ByRef NewCostItemId As Integer = 0)
        Dim takeoffQty As Decimal = 0
        If drPayItem IsNot Nothing AndAlso drPayItem.Table.Columns.Contains("CmoPayQt") AndAlso Not IsDBNull(drPayItem("CmoPayQt")) Then takeoffQty = Convert.ToDecimal(drPayItem("CmoPayQt"))
        Using dia As New diaWorkTaskTakeoff(drPayItem)
            With dia
                .beiTakeoffQty.EditValue = takeoffQty
                .TakoffInPlanswift = PlanswiftTakeoff
                .NewCostItemId = NewCostItemId
                .Text = "Work Task Takeoff"
                .colTakeoffQty.Visible = True
                diaResult = .ShowDialog()
                If diaResult = DialogResult.OK Then
                    PlanswiftTakeoff = .TakoffInPlanswift
                    NewCostItemId = .NewCostItemId
                End If
            End With
        End Using
    End Sub

    ''' <summary>
    ''' Sends every takeoff row with a nonzero TakeoffQty to the stored takeoff call, under the
    ''' given pay item's project and work order. It returns False when there are none and True
    ''' otherwise, and it closes the wait form on both paths.
    ''' </summary>
    Function ImportCostItemFromTakeoff(drPayItem As DataRow, dt As DataTable)
        ' The filter keeps both positive and negative quantities. Only a quantity of exactly zero
        ' is skipped.
        Dim takeoffRows() As DataRow = dt.Select("[TakeoffQty]<>0")
        If takeoffRows.Count = 0 Then
            bidcrm.StopWaitForm()
            Return False
        Else
            Dim PayItemId As Integer = drPayItem("CmoPayId")
            Dim WorkOrderId As Integer = drPayItem("CorMaId")
            Dim ProjectId As Integer = drPayItem("PrjMaId")
            For Each drTakeoff As DataRow In takeoffRows
                Dim LibraryId As Integer = drTakeoff("CmoCosLibId")
                Dim TakeoffQty As Decimal = drTakeoff("TakeoffQty")
                clsCostModel.ExecuteCostItemTakeoff(PayItemId, LibraryId, ProjectId, WorkOrderId, TakeoffQty)
            Next
            bidcrm.StopWaitForm()
            Return True
        End If
    End Function

    ''' <summary>
    ''' Applies a grid edit of one project resource. A library change resets the resource's type,
    ''' unit of measure and quantity and then refreshes its rate. A rate change can be pushed to
    ''' every resource in the project that shares the same library id.
    ''' </summary>
    Sub UpdateResourceFromGrid(ByRef drResource As DataRow, e As CellValueChangedEventArgs)
        Dim fieldName As String = e.Column.FieldName
        ' The library row is found by the resource's current library id. For a library change this
        ' is already the newly picked library row.
        Dim drLibrary As DataRow = dtResourceLibrary.Rows.Find(drResource("CmoResLiId"))
        Select Case fieldName
            Case "CmoResLiId"
                ' The current quantity is kept only when the new library resource uses the same
                ' unit of measure. For example, 40 HR changed to another HR resource stays 40,
                ' while a change to an EA resource resets to 1 and warns the user.
                Dim resType As Decimal = drLibrary("CmoResLiTy")
                Dim resUm As String = drLibrary("CmoResLiUm")
                Dim resQty As Decimal = 1
                Dim curUm As String = drResource("CmoResUm")
                Dim curQty As Decimal = drResource("CmoResQty")
                If curUm = resUm Then resQty = curQty
                If drResource("CmoResUm") = resUm Then
                Else
                    ' The wait form is closed around the warning and reopened afterwards so the
                    ' message box stays visible.
                    bidcrm.StopWaitForm()
                    XtraMessageBox.Show("New Resource has different UM, Don't forget to update Qty!", "Resource Selection", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    bidcrm.StartWaitForm("Change Resource", "Updating")
                End If
                drResource("CmoResQty") = resQty
                drResource("CmoResUm") = resUm
                drResource("CmoResMaTy") = resType
                ' The rate is refreshed by the stored procedure after the row holds its new type
                ' and unit of measure. The row itself is not saved here.
                UpdateResourceRate(drResource("CmoResMaId"))

            Case "CmoResRate"
                bidcrm.StopWaitForm()
                Dim newRate As Decimal = e.Value
                Dim defButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1
                ' For lump sum (LS) resources, No is the default answer to the update-all
                ' question.
                If drResource("CmoResUm") = "LS" Then defButton = MessageBoxDefaultButton.Button2
                Dim resCount As Integer = 0
                ' The count is limited to the resource's library id, project and CorMaId. The
                ' question is asked only when more than one such resource exists, so a single
                ' resource changes silently.
                Dim sqlCount As String = "SELECT COUNT(*) FROM cmoresma WHERE CmoResLiId = @LibraryId AND PrjMaId = @ProjectId AND CorMaId = @EstimateId"
                Using dc As New MySqlConnection(csPrirolio)
                    Using cmd As New MySqlCommand(sqlCount, dc)
                        cmd.Parameters.AddWithValue("@LibraryId", drResource("CmoResLiId"))
                        cmd.Parameters.AddWithValue("@ProjectId", drResource("PrjMaId"))
                        cmd.Parameters.AddWithValue("@EstimateId", drResource("CorMaId"))
                        dc.Open()
                        resCount = Convert.ToInt32(cmd.ExecuteScalar())
                    End Using
                End Using
                If resCount > 1 Then
                    If XtraMessageBox.Show("Update All Resource Rates In Project?", "Resource Rate Change", MessageBoxButtons.YesNo, MessageBoxIcon.Question, defButton) = DialogResult.No Then
                        bidcrm.StartWaitForm("Change Resource Rates", "Updating")
                    Else
                        bidcrm.StartWaitForm("Change Resource Rates", "Updating")
                        ' A Yes answer sets the new rate on every resource with this library id in
                        ' the whole project. Unlike the count, this update does not filter on
                        ' CorMaId.
                        Dim sqlUpdate As String = "UPDATE cmoresma Set CmoResRate=@Rate WHERE PrjMaId=@ProjectId And CmoResLiId=@LibraryId"
                        Using dc As New MySqlConnection(csPrirolio)
                            dc.Open()
                            Dim cmd As New MySqlCommand(sqlUpdate, dc)
                            cmd.Parameters.AddWithValue("@Rate", newRate)
                            cmd.Parameters.AddWithValue("@ProjectId", drResource("PrjMaId"))
                            cmd.Parameters.AddWithValue("@LibraryId", drResource("CmoResLiId"))
                            cmd.ExecuteNonQuery()
                        End Using
                    End If
                Else
                End If
                ' The old and new cell values are stored in shared fields before AddEventHistory
                ' runs. Any error while writing the history is swallowed so the edit still
                ' completes.
                EventOldValue = e.OldValue
                EventNewValue = e.Value
                Try
                    AddEventHistory("Data Update", drLibrary("CmoResLiDe") & " Rate Update", "Resource", drLibrary("CmoResLiUi"), drResource("PrjMaId"), "", "", False)
                Catch ex As Exception
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Fills a project resource row from a library resource and resets its factor, man-hours and
    ''' billed quantity to 0. ProductionBased is copied from the library row, so it must be set
    ''' first.
    ''' </summary>
    Sub AssignLibraryResource(drLibraryResource As DataRow, drResource As DataRow, ProjectId As Integer)
        Dim LibResourceId As Integer = drLibraryResource("CmoResLiUi")
        Dim LibResourceDe As String = drLibraryResource("CmoResLiDe")
        ' When the library row has no ProductionBased value, types 100, 200 and 210 get 1 and all
        ' other types get 0. The value is written into the library row itself as well as into the
        ' resource.
        If IsDBNull(drLibraryResource("ProductionBased")) Then
            Select Case drLibraryResource("CmoResLiTy")
                Case 100
                    drLibraryResource("ProductionBased") = 1
                Case 200
                    drLibraryResource("ProductionBased") = 1
                Case 210
                    drLibraryResource("ProductionBased") = 1
                Case Else
                    drLibraryResource("ProductionBased") = 0
            End Select
        Else
        End If
        drResource("CmoResLiId") = LibResourceId
        drResource("CmoResMaTy") = drLibraryResource("CmoResLiTy")
        drResource("CmoResUm") = drLibraryResource("CmoResLiUm")
        drResource("ProductionBased") = drLibraryResource("ProductionBased")
        ' Sequence and notes are copied only when the library has them. Otherwise the resource
        ' keeps its own values.
        If IsDBNull(drLibraryResource("CmoResLiSequence")) Then
        Else
            drResource("CmoResSequence") = drLibraryResource("CmoResLiSequence")
        End If
        If IsDBNull(drLibraryResource("CmoResLiNotes")) Then
        Else
            drResource("CmoResMaNotes") = drLibraryResource("CmoResLiNotes")
        End If
        drResource("PrjMaId") = ProjectId
        drResource("CmoPayFactor") = 0
        drResource("CmoResManHr") = 0
        drResource("CmoResQtyBilled") = 0
        drResource("CmoResMaDefDesc") = 1
    End Sub

    ''' <summary>
    ''' Shows the resource picker, then adds every row of dtSelectedResources to every work task in
    ''' the list through the stored procedure. For example, three tasks and two resources give six
    ''' calls. A cancelled dialog returns before the wait form starts.
    ''' </summary>
    Sub ResourceSelection(ByRef WorkTasks As List(Of DataRow),
                          ByRef dtAddResource As DataTable,
                          ByRef taAddResource As MySqlDataAdapter,
                          ProjectId As Integer)

        Dim diaSelectResources As New diaSelectResources With {
           .formType = "Select"
       }

        diaSelectResources.ShowDialog()
        If diaSelectResources.DialogResult = DialogResult.Cancel Then Exit Sub

        bidcrm.StartWaitForm("Adding Resources", "Loading...")

        ' One open connection is shared by all AddResources calls in the loops.
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            For Each costRow In WorkTasks
                For Each resRow In dtSelectedResources.Rows
                    ' These per-task values are read on every pass but not passed to AddResources.
                    Dim CostQty As Decimal = costRow("CmoCosMaQ1")
                    Dim LaborHours As Decimal = costRow("CmoCosMaHr")
                    Dim Uom As String = costRow("CmoCosMaQ1Um")
                    Dim LibResourceId As Integer = resRow("CmoResLiUi")
                    AddResources(costRow("CmoCosMaId"), LibResourceId, dc)
                    ' Each added resource's description replaces the clipboard text, so after the
                    ' loops the clipboard holds the description of the last resource added.
                    If resRow IsNot Nothing AndAlso Not IsDBNull(resRow("CmoResLiDe")) Then
                        Dim description As String = resRow("CmoResLiDe").ToString()
                        Clipboard.SetText(description)
                    End If
                Next
            Next

        End Using
        bidcrm.StopWaitForm()
    End Sub

    ''' <summary>
    ''' Adds one library resource to a work task through a stored procedure with the given
    ''' production quantity, which is 1 by default. The caller must pass an already open connection
    ''' and keeps ownership of it. The command is built on that connection and run once.
    ''' </summary>
    Sub AddResources(ByRef WorkTaskId As Integer, LibraryResourceId As Integer, dc As MySqlConnection, Optional ProductionQty As Decimal = 1)
        Dim sqlQuery As String = "Prirolio_AddResource"

        Dim cmd As New MySqlCommand(sqlQuery, dc)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@p_LibResourceId", LibraryResourceId)
        cmd.Parameters.AddWithValue("@p_WorkTaskId", WorkTaskId)
        cmd.Parameters.AddWithValue("@p_UserId", CurUserId)
        cmd.Parameters.AddWithValue("@p_ProductionQty", ProductionQty)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Seeds defaults on the pay item, cost item and resource tables so that new grid rows start
    ''' with the project, work order, status and user. Decimal columns are seeded first by
    ''' SetDecimalDefaultValues, and the explicit defaults below then override them for the columns
    ''' they name.
    ''' </summary>
    Sub DefaultCmoValues(ByRef dt_pay As DataTable, ByRef dt_cost As DataTable, ByRef dt_res As DataTable, ProjectId As Integer, ShiftHours As Decimal, Markup As Decimal, Optional woId As Integer = 0, Optional CmoPayType As Integer = 1, Optional CmoPayStatus As Integer = 1)
        Call SetDecimalDefaultValues(dt_pay)
        Call SetDecimalDefaultValues(dt_cost)
        Call SetDecimalDefaultValues(dt_res)

        With dt_pay
            ' The next pay item number is computed once, when this method runs. Every new row
            ' added before the next call gets the same default number.
            .Columns("CmoPayNo").DefaultValue = NextCmoPayNo(ProjectId, woId)
            .Columns("CmoPayDe").DefaultValue = "New Pay Item"
            .Columns("PrjMaId").DefaultValue = ProjectId
            .Columns("AlvariaCrBy").DefaultValue = curUser
            .Columns("AlvariaCrByDa").DefaultValue = DateTimeMySqlFormat(Now)
            .Columns("AlvariaMoBy").DefaultValue = curUser
            .Columns("CmoPayQt").DefaultValue = 1
            .Columns("CmoPayUm").DefaultValue = userDefUM
            ' The lock flag default is the string "0", the same form that InsertCostItems compares
            ' against "1".
            .Columns("CmoPayUpLock").DefaultValue = "0"
            .Columns("CmoPayCostSource").DefaultValue = UserPayItemCostSource
            .Columns("CorMaId").DefaultValue = woId
            .Columns("CmoPayType").DefaultValue = CmoPayType
            .Columns("CmoPaySt").DefaultValue = CmoPayStatus
            .Columns("CmoPayExcTot").DefaultValue = 0
            .Columns("PayItemType").DefaultValue = 1
            .Columns("PayItemMarkupPercent").DefaultValue = Markup
        End With

        With dt_cost
            .Columns("CmoCosSource").DefaultValue = UserCostItemCostSource
            .Columns("CmoCosMaCal").DefaultValue = 1
            .Columns("PrjMaId").DefaultValue = ProjectId
            .Columns("CmoPayId").DefaultValue = 0
            .Columns("AlvariaCrBy").DefaultValue = curUser
            .Columns("AlvariaMoBy").DefaultValue = curUser
            .Columns("CmoCosLabCount").DefaultValue = 0
            .Columns("ParentQtyRatio").DefaultValue = 1
            .Columns("CorMaId").DefaultValue = woId
            .Columns("CmoPaySt").DefaultValue = CmoPayStatus
            .Columns("ShiftHours").DefaultValue = ShiftHours
        End With

        With dt_res

            .Columns("PrjMaId").DefaultValue = ProjectId
            .Columns("AlvariaCrBy").DefaultValue = curUser
            .Columns("AlvariaMoBy").DefaultValue = curUser
            .Columns("CorMaId").DefaultValue = woId
            .Columns("CmoPaySt").DefaultValue = CmoPayStatus
            .Columns("ParentQtyRatio").DefaultValue = 1
        End With

    End Sub

    ''' <summary>
    ''' Loads the cost accounts of one project, sets up auto-increment on CmoCosAccId through the
    ''' adapter, and seeds defaults for new rows. The decimal defaults are applied first so that the
    ''' quantity default of 1 set below replaces them.
    ''' </summary>
    Sub LoadCostAccountsTable(ByRef dt As DataTable, ByRef ta As MySqlDataAdapter, ProjectId As Integer)
        Dim sql As String = "Select * FROM cmocosacc WHERE PrjMaId =" & ProjectId
        Using dc As New MySqlConnection(csPrirolio)
            Dim cmd As New MySqlCommand(sql, dc)
            LoadDataTableCmdPar(dt, ta, cmd, True)
            Call SetupAutoIncrement(ta, "CmoCosAccId")
        End Using
        Call SetDecimalDefaultValues(dt)
        With dt
            .Columns("PrjMaId").DefaultValue = ProjectId
            .Columns("AlvariaCrBy").DefaultValue = curUser
            .Columns("AlvariaMoBy").DefaultValue = curUser
            .Columns("CmoCosAccCode").DefaultValue = "New Record"
            .Columns("CmoCosAccQty").DefaultValue = 1
            .Columns("CmoCosAccQtySource").DefaultValue = 1 'installation
            .Columns("CmoCosAccUm").DefaultValue = "LS"
        End With
    End Sub

    ''' <summary>
    ''' Links a library resource to a library work task by inserting one worktask_resources row. The
    ''' work task id comes from the row's CmoCosLibId, the notes come from the resource library row,
    ''' and the quantity and ratio are both fixed at 1.
    ''' </summary>
    Sub AddResourcetoCostLibrary(resSelId As Integer, LibCostRow As DataRow, costQty As Decimal, resQty As Decimal)

        Using dc As New MySqlConnection(csPrirolio)
            ' The resource library row is looked up only to supply the notes.
            Dim DR_Res As DataRow = dtResourceLibrary.Rows.Find(resSelId)

            dc.Open()
            Dim ResourceId As Integer = resSelId
            Dim ResourceQty As Decimal = 1
            Dim sql As String = "INSERT INTO worktask_resources(WorkTaskId,ResourceId,ResourceQty,ParentQtyRatio,Notes) VALUES
                                                                    (@WorkTaskId,@ResourceId,@ResourceQty,@ParentQtyRatio,@Notes)"
            Dim cmd As New MySqlCommand(sql, dc)
            cmd.Parameters.AddWithValue("@WorkTaskId", LibCostRow("CmoCosLibId"))
            cmd.Parameters.AddWithValue("@ResourceId", ResourceId)
            cmd.Parameters.AddWithValue("@ResourceQty", ResourceQty)
            cmd.Parameters.AddWithValue("@ParentQtyRatio", 1)
            cmd.Parameters.AddWithValue("@Notes", DR_Res("CmoResLiNotes"))
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Totals the quantities of a library work task's resources through the
    ''' "cmocoslib_cmoresma_lib" relation. Type 100 adds to the crew value, type 200 to the
    ''' equipment value, and other types are ignored. For example, type 100 rows of 8 and 4 with one
    ''' type 200 row of 6 give a crew of 12 and equipment of 6. The library is then saved.
    ''' </summary>
    Sub CalcCrew_LibCosLabEqp(DR_CosLib As DataRow)
        Dim crewHrs, eqpHrs As Decimal
        crewHrs = 0
        eqpHrs = 0
        Dim dr_resource As DataRow
        For Each dr_resource In DR_CosLib.GetChildRows("cmocoslib_cmoresma_lib")
            Select Case dr_resource("CmoResMaTy")
                Case 100
                    crewHrs += dr_resource("CmoResQty")
                Case 200
                    eqpHrs += dr_resource("CmoResQty")
            End Select
        Next
        DR_CosLib("CmoCostLibCrew") = crewHrs
        DR_CosLib("CmoCostEqp") = eqpHrs
        Call UpdateCosLibrary()
    End Sub
    ''' <summary>
    ''' Turns a percentage into a fraction for cost model types 1 and 2, so 15 becomes 0.15. Every
    ''' other type gives 0.
    ''' </summary>
    Function CalcMarkup(markup As Decimal, costModelType As Integer)
        Dim unitMarkup As Decimal = 0
        Select Case costModelType
            Case 1
                unitMarkup = markup / 100
            Case 2
                unitMarkup = markup / 100
            Case Else
        End Select
        Return unitMarkup
    End Function
    ''' <summary>
    ''' Sums QteMaTot over the rows whose RfqCnId equals the given id, using the DataTable
    ''' expression engine.
    ''' </summary>
    Function CalcQteTot(dt As DataTable, rfqCnRowId As Integer)
        Dim TotalQteTot As Decimal = dt.Compute("Sum(QteMaTot)", "RfqCnId = " & rfqCnRowId)
        Return TotalQteTot
    End Function
    ''' <summary>
    ''' Multiplies unit value by quantity and rounds to 8 decimal places. A zero quantity gives 0.
    ''' For example, 2.5 × 4 gives 10.
    ''' </summary>
    Function CalcTotal(unitValue As Decimal, qty As Decimal) As Decimal
        Dim totalValue As Decimal = 0
        If qty = 0 Then
        Else
            totalValue = unitValue * qty
        End If
        totalValue = Math.Round(totalValue, 8)
        Return totalValue
    End Function
    ''' <summary>
    ''' Divides the total by the quantity and returns 0 for a zero quantity. The result is rounded
    ''' by formatting it to 8 decimals and parsing it back, so 100 / 3 gives 33.33333333. Formatting
    ''' and parsing both use the current culture.
    ''' </summary>
    Function CalcUnit(totalValue As Decimal, qty As Decimal) As Decimal
        Dim unitValue As Decimal = 0

        If qty = 0 Then
        Else
            unitValue = CDec((totalValue / qty).ToString("n8"))
        End If

        Return unitValue
    End Function

    ''' <summary>
    ''' Runs the stored procedure that recalculates one resource's rate for the current user. Any
    ''' error is shown to the user and not thrown.
    ''' </summary>
    Sub UpdateResourceRate(ByRef ResourceId As Integer)
        Try
            Using dc As New MySqlConnection(csPrirolio)
                dc.Open()
                Dim sqlQuery As String = "Prirolio_UpdateResourceRate"
                Dim cmd As New MySqlCommand(sqlQuery, dc)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@p_ResourceId", ResourceId)
                cmd.Parameters.AddWithValue("@p_UserId", CurUserId)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Error updating resource rate: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the CmoCosLibId of the first library work task whose code matches exactly, or 0 when
    ''' there is none. A null code is searched as an empty string.
    ''' </summary>
    Function CheckCostItemLibraryCode(CostCode As String)
        Dim costDBId As Integer = 0
        Dim dtCheck As New DataTable
        Dim taCheck As New MySqlDataAdapter
        'check if cost code exists in the cost item library
        Dim safeCode As String = If(CostCode, "").Replace("\", "\\").Replace("'", "''")
        LoadDataSimple(dtCheck, taCheck, "Select CmoCosLibId FROM cmocoslib WHERE CmoCosLibCc='" & safeCode & "'", "takimpcoslib")
        If dtCheck.Rows.Count = 0 Then
        Else
            costDBId = dtCheck.Rows(0)("CmoCosLibId")
        End If
        Return costDBId
    End Function

    ''' <summary>
    ''' Clears the three copy tables, collects the CmoPayId of each selected grid row, and reloads
    ''' only the copied pay items for those ids. The copied cost items and resources are loaded
    ''' later by the paste methods.
    ''' </summary>
    Sub CopyPayItems(dgv As GridView)
        DT_CopiedResItems.Clear()
        DT_CopiedCostItems.Clear()
        DT_CopiedPayItems.Clear()
        Dim selectedRows As ArrayList = New ArrayList()
        idList = New List(Of Object)

        For Each rowIndex As Integer In dgv.GetSelectedRows()
            ' Negative row handles are skipped, because those are group rows in the grid and not
            ' data rows.
            If rowIndex >= 0 Then
                Dim idValue = dgv.GetRowCellValue(rowIndex, "CmoPayId")
                If idValue IsNot Nothing Then idList.Add(idValue)
            End If
        Next

        If idList.Count = 0 Then
            XtraMessageBox.Show("No valid rows selected.")
            Exit Sub
        End If

        Dim joinedList As String = String.Join(",", idList)

        ' The ids are joined into an IN list. For example, 12, 15 and 18 give "IN (12,15,18)".
        sqlCopiedPayItems = "SELECT * FROM cmopayma WHERE CmoPayId IN (" & joinedList & ")"


        TA_CopiedPayItems.SelectCommand.CommandText = sqlCopiedPayItems
        modPrirolio.FillDatatable(DT_CopiedPayItems, TA_CopiedPayItems, False)
    End Sub

    ''' <summary>
    ''' Sets a pasted resource's quantity. A production-based resource keeps the copied quantity.
    ''' Any other resource gets the new cost quantity times the factor, so 50 × 0.2 gives 10. The
    ''' value is stored as an 8-decimal formatted string.
    ''' </summary>
    Sub CopyResRowCalc(ByRef newResRow As DataRow, copiedResRow As DataRow, newCostQty As Decimal, costResQtyFactor As Decimal)

        Dim isProductionBased As Object = copiedResRow("ProductionBased")
        ' Only a value of True takes the first branch. False and DBNull both fall to the scaled
        ' calculation.
        Select Case isProductionBased
            Case True
                Dim copyQty As Decimal = copiedResRow("CmoResQty")
                newResRow("CmoResQty") = copyQty.ToString("n8")
            Case Else
                Dim resQty As Decimal = newCostQty * costResQtyFactor
                newResRow("CmoResQty") = resQty.ToString("n8")
        End Select
    End Sub

    ''' <summary>
    ''' Keeps the resource's ratio to its parent quantity when the parent quantity changes. For
    ''' example, resource 20 with an old cost quantity of 10 has a factor of 2, so a new cost
    ''' quantity of 15 gives 30. An old quantity of 0 makes the factor 1, so the resource quantity
    ''' becomes the cost quantity.
    ''' </summary>
    Sub FactorQtys(resRow As DataRow, costQty As Decimal, oldCostQty As Decimal)


        Dim resQty As Decimal = resRow("CmoResQty")
        Dim factor As Decimal = 1

        If oldCostQty = 0 Then
        Else
            factor = resQty / oldCostQty
        End If

        Dim newResQty As Decimal = costQty * factor

        resRow("CmoResQty") = newResQty.ToString("n8")

    End Sub
    ''' <summary>
    ''' Refills dt through the select command already set on ta. The table is cleared first unless
    ''' clearData is False. CmoPayId is not used to filter the rows.
    ''' </summary>
    Sub FillBidResults(CmoPayId As Integer, ByRef dt As DataTable, ByRef ta As MySqlDataAdapter, Optional clearData As Boolean = True)
        If clearData = True Then
            dt.Clear()
        Else

        End If
        FillDatatable(dt, ta, False)
    End Sub

    ''' <summary>
    ''' Returns 10 when the pay item has no work tasks, or when none of them has a sequence.
    ''' Otherwise it returns 10 more than the highest CmoCosMaSeq, so a maximum of 30 gives 40. The
    ''' child rows come through the "cmopayma_cmocosma" relation.
    ''' </summary>
    Function GetNextCostItemSequence(PayRow As DataRow)
        Dim nextSeq As Integer = 10
        If PayRow.GetChildRows("cmopayma_cmocosma").Count = 0 Then
        Else
            Dim dtCost As DataTable = PayRow.GetChildRows("cmopayma_cmocosma").CopyToDataTable
            If dtCost.Rows.Count = 0 Then
            Else
                If IsDBNull(dtCost.Compute("MAX(CmoCosMaSeq)", "")) Then
                Else
                    nextSeq = 10 + dtCost.Compute("MAX(CmoCosMaSeq)", "")
                End If
            End If
        End If
        Return nextSeq
    End Function

    ''' <summary>
    ''' Looks up the unit of measure's type by key in dtUm. An unknown unit of measure or an empty
    ''' type gives 0.
    ''' </summary>
    Function GetUmType(ByRef Um As String) As Integer
        Dim umType As Integer = 0
        Dim drUm As DataRow = dtUm.Rows.Find(Um)
        If IsNothing(drUm) Then
        Else
            If IsDBNull(drUm("UmTypeId")) Then
            Else
                umType = drUm("UmTypeId")
            End If
        End If
        Return umType
    End Function

    ''' <summary>
    ''' Each LoadCopied method rewrites the shared adapter's select text with the requested id and
    ''' refills its copy table. Only the by-pay-item variant clears its table here. For the others,
    ''' callers such as PastePayCostItemstoLibrary clear the table before loading.
    ''' </summary>
    Sub LoadCopiedCostItemsByCostItem(costItemId As Integer)
        sqlCopiedCostItems = "SELECT * FROM cmocosma WHERE CmoCosMaId=" & costItemId
        TA_CopiedCostItems.SelectCommand.CommandText = sqlCopiedCostItems
        FillDatatable(DT_CopiedCostItems, TA_CopiedCostItems, False)
    End Sub

    Sub LoadCopiedCostItemsByPayItem(payItemId As Integer)
        DT_CopiedCostItems.Clear()
        sqlCopiedCostItems = "SELECT * FROM cmocosma WHERE CmoPayId=" & payItemId
        TA_CopiedCostItems.SelectCommand.CommandText = sqlCopiedCostItems
        FillDatatable(DT_CopiedCostItems, TA_CopiedCostItems, False)
    End Sub

    Sub LoadCopiedResItem(resItemId As Integer)
        sqlCopiedResItems = "SELECT * FROM cmoresma WHERE CmoResMaId=" & resItemId
        TA_CopiedResItems.SelectCommand.CommandText = sqlCopiedResItems
        FillDatatable(DT_CopiedResItems, TA_CopiedResItems, False)
    End Sub

    Sub LoadCopiedResItems(costItemId As Integer)
        sqlCopiedResItems = "SELECT * FROM cmoresma WHERE CmoCosMaId=" & costItemId
        TA_CopiedResItems.SelectCommand.CommandText = sqlCopiedResItems
        FillDatatable(DT_CopiedResItems, TA_CopiedResItems, False)
    End Sub

    ''' <summary>
    ''' The first call builds the cost item library and its resource table, adds both to
    ''' DS_CompanyData and links them with a relation. Later calls only refill the library rows,
    ''' because tables and relations can be added to the DataSet only once.
    ''' </summary>
    Sub LoadCostItemLibrary()
        If dtCostItemLibrary.Columns.Count = 0 Then
            sqlWorkTaskImport = "SELECT * FROM cmocoslib "
            sqlLibCos = "SELECT * FROM cmocoslib"
            Dim dr As DataRelation
            Dim cmd As MySqlCommand
            Dim sqlResources As String
            Using dc As New MySqlConnection(csPrirolio)
                dc.Open()
                cmd = New MySqlCommand(sqlLibCos, dc)
                LoadDataTableCmdPar(dtCostItemLibrary, taCostItemLibrary, cmd, True)
                SetupAutoIncrement(taCostItemLibrary, "CmoCosLibId")
                dtCostItemLibrary.Columns("CmoCosLibQ1Hr").DefaultValue = 0
                dtCostItemLibrary.Columns("TakeoffItem").DefaultValue = 0
                dtCostItemLibrary.Columns("CmoCosLibUm").DefaultValue = userDefUM
                ' Each work task resource row is joined to its resource library row for
                ' description, type, rate, unit of measure and notes, so the table shows them
                ' without separate lookups.
                sqlResources = "SELECT wtr.*,rl.CmoResLiSequence,rl.CmoResLiDe,rl.CmoResLiTde,rl.CmoResLiTy,rl.CmoResLiBr,rl.CmoResLiUm,rl.CmoResLiNotes FROM worktask_resources wtr 
                                                        JOIN cmoresli rl ON rl.CmoResLiUi=wtr.ResourceId"
                cmdWorkTaskResource = New MySqlCommand(sqlResources, dc)
                LoadDataTableCmd(taWorkTaskResource, cmdWorkTaskResource, dtWorkTaskResource, True)
                ' Id becomes the primary key so that rows can be found with Rows.Find.
                dtWorkTaskResource.PrimaryKey = New DataColumn() {dtWorkTaskResource.Columns("Id")}
            End Using
            DS_CompanyData.Tables.Add(dtCostItemLibrary)
            DS_CompanyData.Tables.Add(dtWorkTaskResource)
            SetDecimalDefaultValues(dtCostItemLibrary)
            LoadData(DS_CompanyData, dtWorkTaskImport, taWorkTaskImport, sqlWorkTaskImport, "cmocoslibimport", False)
            ' These defaults are applied after the earlier ones, so TakeoffItem ends with a
            ' default of 1 and not 0.
            With dtCostItemLibrary
                .Columns("CmoCosLibQ1Hr").DefaultValue = 0
                .Columns("CmoCostLibCrew").DefaultValue = 0
                .Columns("CmoCostLibAddCoId").DefaultValue = curCompany
                .Columns("CmoCostEqp").DefaultValue = 0
                .Columns("CmoCosSource").DefaultValue = UserCostItemCostSource
                .Columns("TakeoffItem").DefaultValue = 1
                .Columns("Active").DefaultValue = 1
                Call DefALVARIAValues(dtCostItemLibrary)
            End With
            ' The relation enforces constraints, so every work task resource must point to an
            ' existing library work task. CalcCrew_LibCosLabEqp reads child rows through this
            ' relation by name.
            dr = New DataRelation("cmocoslib_cmoresma_lib", dtCostItemLibrary.Columns("CmoCosLibId"), dtWorkTaskResource.Columns("WorkTaskId"), True)
            DS_CompanyData.Relations.Add(dr)
        Else
            FillDatatable(dtCostItemLibrary, taCostItemLibrary, False)
        End If
    End Sub

    ''' <summary>
    ''' Loads the template projects, then, only on the first call, creates the three copy tables in
    ''' ds_CopiedData with unfiltered selects. The copy methods later narrow those selects by id.
    ''' </summary>
    Sub LoadGlobalCostingTables()
        LoadTemplateProjects()
        If DT_CopiedPayItems.Columns.Count = 0 Then
            sqlCopiedPayItems = "SELECT * FROM cmopayma"
            sqlCopiedCostItems = "SELECT * FROM cmocosma"
            sqlCopiedResItems = "SELECT * FROM cmoresma"
            Dim sqlTemplates As String
            Dim drTemplate As DataRow
            LoadData(ds_CopiedData, DT_CopiedPayItems, TA_CopiedPayItems, sqlCopiedPayItems, "cmopayma", False)
            LoadData(ds_CopiedData, DT_CopiedCostItems, TA_CopiedCostItems, sqlCopiedCostItems, "cmocosma", False)
            LoadData(ds_CopiedData, DT_CopiedResItems, TA_CopiedResItems, sqlCopiedResItems, "cmoresma", False)
            sqlTemplates = "SELECT * FROM prjma WHERE PrjTyId=0"
            If IsDBNull(defTemplate) Then
            Else
                drTemplate = dtTemplateProjects.Rows.Find(defTemplate)
                If IsNothing(drTemplate) Then
                Else
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gets the next pay item number for a project and work order from GetMaxValueByProject, using
    ''' the user's pay item increment.
    ''' </summary>
    Function NextCmoPayNo(ProjectId As Integer, ChangeOrderId As Integer)
        Dim nextNo As Integer = GetMaxValueByProject(ProjectId, ChangeOrderId, "cmopayma", "CmoPayNo", UserPayItemIncrement)
        Return nextNo
    End Function

    ''' <summary>
    ''' Copies every work task of the source pay item, and every resource of each task, under the
    ''' target library pay item. The new rows get the target's project and pay item, a CorMaId of 0
    ''' and their own new keys.
    ''' </summary>
    Sub PastePayCostItemstoLibrary(drSource As DataRow, drTarget As DataRow)
        Dim ProjectId As Integer = drTarget("PrjMaId")
        Dim PayItemId As Integer = drTarget("CmoPayId")
        LoadCopiedCostItemsByPayItem(drSource("CmoPayId"))
        Dim costQtyRatio, qtyPerHour, targetQty, newCostQty As Decimal
        Dim drNewCost As DataRow
        Dim newCostId As Integer
        Dim drRes As DataRow
        Dim newHours As Decimal
        For Each drCost In DT_CopiedCostItems.Rows
            ' Each task's hours are rebuilt from its original production rate. For example, 100
            ' units in 20 hours is 5 per hour, so a new quantity of 100 gives 20 hours and 2.5
            ' days at 8 hours per day. A task with 0 hours gets zero hours, days and rates.
            costQtyRatio = drCost("CmoCosMaQ1") / drTarget("CmoPayQt")
            If drCost("CmoCosMaHr") = 0 Then
                qtyPerHour = 0
            Else
                qtyPerHour = drCost("CmoCosMaQ1") / drCost("CmoCosMaHr")
            End If
            targetQty = drTarget("CmoPayQt")
            newCostQty = targetQty * costQtyRatio
            drNewCost = clsEstLibCostModel.DT_CmoCosMa.NewRow
            ' The key generated by NewRow is saved before ItemArray copies the source values over
            ' it, and then it is put back. This way the copy does not reuse the source task's id.
            newCostId = drNewCost("CmoCosMaId")
            drNewCost.ItemArray = drCost.ItemArray
            drNewCost("CmoCosMaId") = newCostId
            drNewCost("CmoPayId") = PayItemId
            drNewCost("PrjMaId") = ProjectId
            drNewCost("CmoCosMaQ1") = newCostQty.ToString("n8")
            drNewCost("CorMaId") = 0
            If qtyPerHour = 0 Then
                drNewCost("CmoCosMaHr") = 0
                drNewCost("CmoCosQtyHr") = 0
                drNewCost("CmoCosDay") = 0
                drNewCost("CmoCosQtyDay") = 0
            Else
                newHours = newCostQty / qtyPerHour
                drNewCost("CmoCosMaHr") = newHours.ToString("n8")
                drNewCost("CmoCosDay") = (newHours / 8).ToString("n8")
            End If
            drNewCost("CmoCosMaNo") = ""
            clsEstLibCostModel.DT_CmoCosMa.Rows.Add(drNewCost)
            ' The task is saved and the tasks are reloaded before its resources are copied, so the
            ' id read back is the one the saved row holds.
            clsEstLibCostModel.UpdateCostItems()
            clsEstLibCostModel.FillCostItems()
            newCostId = drNewCost("CmoCosMaId")
            DT_CopiedResItems.Clear()
            LoadCopiedResItems(drCost("CmoCosMaId"))
            For Each drRes In DT_CopiedResItems.Rows
                Dim resQtyRatio As Decimal = If(CDec(drCost("CmoCosMaQ1")) = 0, 0D, CDec(drRes("CmoResQty")) / CDec(drCost("CmoCosMaQ1")))
                Dim drNewRes As DataRow = clsEstLibCostModel.DT_CmoResMa.NewRow
                Dim newResId As Integer = drNewRes("CmoResMaId")
                ' Resources keep their copied quantities. They are re-pointed to the new task and
                ' have their notes cleared, and ALVARIAValues is applied to each one. Each
                ' resource is saved as soon as it is added.
                drNewRes.ItemArray = drRes.ItemArray
                drNewRes("CmoResMaId") = newResId
                drNewRes("CmoCosMaId") = newCostId
                drNewRes("CmoPayId") = PayItemId
                drNewRes("PrjMaId") = ProjectId
                drNewRes("CorMaId") = 0
                drNewRes("CmoResMaNotes") = ""
                ALVARIAValues(drNewRes, True)
                clsEstLibCostModel.DT_CmoResMa.Rows.Add(drNewRes)
                clsEstLibCostModel.UpdateResources()
            Next
        Next
    End Sub

    ''' <summary>
    ''' Adds each copied pay item to the library model as a new library pay item, then copies its
    ''' work tasks and resources under it. A trade is asked for when the copied item has none. If
    ''' the trade prompt is cancelled or no trade is picked, the method ends with the wait form
    ''' already closed.
    ''' </summary>
    Sub PastePayItemsToLibFromHistory()
        Dim libPayItemId As Integer
        bidcrm.StartWaitForm("Cost Database", "Updating")
        clsEstLibCostModel.FillCostModelTables(True)
        Dim TradeId As Integer = 0
        Dim drTrade As DataRow = Nothing
        If DT_CopiedPayItems.Rows.Count = 0 Then
            bidcrm.StopWaitForm()
            Exit Sub
        End If
        For Each drCopied As DataRow In DT_CopiedPayItems.Rows
            Dim addToLibrary As Boolean = True
            Dim newLibItem As Boolean = False
            Dim copiedPayId As Integer
            Dim sourceProjectId As Integer = drCopied("PrjMaId")
            ' A cost model of the source project is built for each copied item so that the source
            ' pay item row can be given the chosen trade.
            Dim clsSource As New ClsPrjCmo(sourceProjectId, 1, 0)
            Dim drSourcePay As DataRow = clsSource.DT_CmoPayMa.Rows.Find(drCopied("CmoPayId"))
            Dim payDescription As String = drCopied("CmoPayDe")
            If IsDBNull(drCopied("TdeId")) Then
                ' The trade picked for the first item without a trade is reused for every later
                ' item without one, because TradeId keeps its value across passes.
                If TradeId = 0 Then
                    bidcrm.StopWaitForm()
                    Dim frmTrades As New frmTdeSetup
                    frmTrades.Text = "Select Trade: " & payDescription
                    frmTrades.formType = "Dialog"
                    frmTrades.ShowDialog()
                    If frmTrades.DialogResult = DialogResult.Cancel Then Exit Sub
                    If IsNothing(frmTrades.tlsTrades.GetFocusedDataRow()) Then Exit Sub
                    If frmTrades.tlsTrades.IsNewItemRow(frmTrades.tlsTrades.FocusedNode) Then Exit Sub
                    bidcrm.StartWaitForm("Cost Database", "Updating")
                    drTrade = frmTrades.tlsTrades.GetFocusedDataRow()
                    TradeId = drTrade("TdeId")
                    frmTrades.Dispose()
                End If
                drSourcePay("TdeId") = TradeId
            Else
                TradeId = drCopied("TdeId")
                drTrade = dtTrades.Rows.Find(TradeId)
            End If
            copiedPayId = drCopied("CmoPayId")
            ' A copied item counts as new to the library when its library link is empty or points
            ' to a library pay item that no longer exists. In the second case the stale link is
            ' cleared.
            If IsDBNull(drCopied("CmoPayLibId")) Then
                newLibItem = True
            Else
                Dim libId As String = drCopied("CmoPayLibId")
                If IsNothing(clsEstLibCostModel.DT_CmoPayMa.Rows.Find(libId)) Then
                    drCopied("CmoPayLibId") = DBNull.Value
                    newLibItem = True
                End If
            End If
            If addToLibrary Then
                Dim copiedId As Integer = drCopied("CmoPayId")
                Dim drSource As DataRow = DT_CopiedPayItems.Rows.Find(copiedId)
                Dim drNewPay As DataRow = clsEstLibCostModel.DT_CmoPayMa.NewRow
                drNewPay.ItemArray = drSource.ItemArray
                drNewPay("CmoPayUpLock") = 0
                drNewPay("CmoPayNo") = NextCmoPayNo(clsEstLibCostModel.curProject, clsEstLibCostModel.WoId)
                drNewPay("PrjMaId") = clsEstLibCostModel.curProject
                drNewPay("TdeId") = TradeId
                Dim phaseId As Integer = 0
                drNewPay("CmoPaySuId") = phaseId
                drNewPay("CorMaId") = 0
                ' Pay types 2 and 4 become type 1. A library cost model of type 2 then forces type
                ' 2 and a CorMaId of 0 in all cases.
                Select Case drNewPay("CmoPayType")
                    Case 2
                        drNewPay("CmoPayType") = 1
                    Case 4
                        drNewPay("CmoPayType") = 1
                End Select
                Select Case clsEstLibCostModel.costModelType
                    Case 2
                        drNewPay("CorMaId") = 0
                        drNewPay("CmoPayType") = 2
                    Case Else
                End Select
                Select Case drNewPay("CmoPayCostSource")
                    Case 1
                        drNewPay("CmoPayCostSource") = 1
                    Case 2
                        drNewPay("CmoPayCostSource") = 2
                    ' Cost source 3 becomes source 2. The subcontract and material quote values
                    ' are moved into the plug columns, each pair only when its unit value is
                    ' present. All quote columns are zeroed afterwards.
                    Case 3
                        drNewPay("CmoPayCostSource") = 2
                        If IsDBNull(drSource("CmoPayCostQuoteSubUp")) Then
                        Else
                            drNewPay("CmoPayCostPlugSubUp") = drSource("CmoPayCostQuoteSubUp")
                            drNewPay("CmoPayCostPlugSubTot") = drSource("CmoPayCostQuoteSubTot")
                        End If
                        If IsDBNull(drSource("CmoPayCostQuoteMatUp")) Then
                        Else
                            drNewPay("CmoPayCostPlugMatUp") = drSource("CmoPayCostQuoteMatUp")
                            drNewPay("CmoPayCostPlugMatTot") = drSource("CmoPayCostQuoteMatTot")
                        End If
                End Select
                drNewPay("CmoPayCostQuoteSubUp") = 0
                drNewPay("CmoPayCostQuoteSubTot") = 0
                drNewPay("CmoPayCostQuoteMatUp") = 0
                drNewPay("CmoPayCostQuoteMatTot") = 0
                drNewPay("CmoPayNotes") = ""
                drNewPay("CmoPayCl") = ""
                ' The pay item is saved before its work tasks are pasted, so they can refer to its
                ' CmoPayId.
                clsEstLibCostModel.DT_CmoPayMa.Rows.Add(drNewPay)
                clsEstLibCostModel.UpdatePayItems()
                If newLibItem Then drNewPay("CmoPayLibId") = libPayItemId
                PastePayCostItemstoLibrary(drSource, drNewPay)
            Else
            End If
        Next
        bidcrm.StopWaitForm()
    End Sub

    ''' <summary>
    ''' Makes sure the library cost model is loaded, then prepares each copied pay item: assigning a
    ''' trade, or asking whether to replace an existing library item. After that, all copied items
    ''' are handed to PastePayItems for the default template.
    ''' </summary>
    Sub PastePayItemsToLibFromProject()
        bidcrm.StartWaitForm("Cost Database", "Updating")
        Dim TradeId As Integer
        Dim drTrade, drCopied As DataRow
        Dim taPayItem As MySqlDataAdapter
        Dim dtPayItem As DataTable
        Dim parPayItemId As MySqlParameter
        Dim DB_PrjId As String
        If IsNothing(clsEstLibCostModel) Then
            Try
                DB_PrjId = GetInstanceSetting("Default Cost DB")
                ' The instance setting must parse as an integer project id. The parsed value is
                ' stored in the shared defTemplate field, which is used again for the final paste.
                If Integer.TryParse(DB_PrjId, defTemplate) Then
                    If clsEstLibCostModel Is Nothing Then
                        clsEstLibCostModel = New ClsPrjCmo(defTemplate, 1, 0)
                    Else
                        clsEstLibCostModel.FillCostModelTables(True)
                    End If
                Else
                    XtraMessageBox.Show("No default Estimate is setup.")
                    Exit Sub
                End If
            Catch ex As Exception
                bidcrm.StopWaitForm()
                XtraMessageBox.Show("Could not load Estimate Template", "Cost Database", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
        End If
        TradeId = 0
        drTrade = Nothing
        If DT_CopiedPayItems.Rows.Count = 0 Then
            bidcrm.StopWaitForm()
            Exit Sub
        End If
        taPayItem = New MySqlDataAdapter
        dtPayItem = New DataTable
        ' One parameterised select is prepared once. For each copied item only the parameter value
        ' changes and the table is refilled, so dtPayItem holds a single pay item at a time.
        parPayItemId = New MySqlParameter("@PayItemId", MySqlDbType.Int32)
        Using dc As New MySqlConnection(csPrirolio)
            Dim cmd As MySqlCommand
            Dim drLibPay As DataRow
            cmd = New MySqlCommand("SELECT * FROM cmopayma WHERE CmoPayId=@PayItemId", dc)
            cmd.Parameters.Add(parPayItemId)
            LoadDataTableCmd(taPayItem, cmd, dtPayItem, False)
            Dim libPayItemId As Integer = 0
            For Each drCopied In DT_CopiedPayItems.Rows
                dtPayItem.Clear()
                parPayItemId.Value = drCopied("CmoPayId")
                FillDatatable(dtPayItem, taPayItem, False)
                Dim copiedPayId As Integer
                Dim drPayItem As DataRow = dtPayItem.Rows.Find(drCopied("CmoPayId"))
                Dim payDescription As String = drCopied("CmoPayDe")
                copiedPayId = drCopied("CmoPayId")
                ' Items without a library link get a trade. It is chosen once by the user and
                ' reused, and it is saved on the project pay item through its own adapter.
                If IsDBNull(drCopied("CmoPayLibId")) Then
                    If IsDBNull(drCopied("TdeId")) Then
                        If TradeId = 0 Then
                            bidcrm.StopWaitForm()
                            Using frmTrades As New frmTdeSetup
                                frmTrades.Text = "Select Trade: " & payDescription
                                frmTrades.formType = "Dialog"
                                frmTrades.ShowDialog()
                                If frmTrades.DialogResult = DialogResult.Cancel Then Exit Sub
                                If IsNothing(frmTrades.tlsTrades.GetFocusedDataRow()) Then Exit Sub
                                If frmTrades.tlsTrades.IsNewItemRow(frmTrades.tlsTrades.FocusedNode) Then Exit Sub
                                bidcrm.StartWaitForm("Cost Database", "Updating")
                                drTrade = frmTrades.tlsTrades.GetFocusedDataRow()
                                TradeId = drTrade("TdeId")
                            End Using
                        End If
                        drPayItem("TdeId") = TradeId
                        UpdateDatatable(dtPayItem, taPayItem, "SELECT * FROM cmopayma")
                    Else
                        TradeId = drCopied("TdeId")
                        drTrade = dtTrades.Rows.Find(TradeId)
                    End If
                Else
                    libPayItemId = drCopied("CmoPayLibId")
                    ' When the linked library item exists, Yes deletes its work tasks, saves, and
                    ' reloads the library tasks and resources before the paste. No marks the
                    ' copied row as deleted so that it is not pasted.
                    If IsNothing(clsEstLibCostModel.DT_CmoPayMa.Rows.Find(libPayItemId)) Then
                    Else
                        drLibPay = clsEstLibCostModel.DT_CmoPayMa.Rows.Find(libPayItemId)
                        bidcrm.StopWaitForm()
                        If XtraMessageBox.Show("Pay Item already Exists In Library, Do you want To replace it?", "Send Pay Item To Library", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                            bidcrm.StartWaitForm("Prirolio", "Loading...")
                            For Each drCost As DataRow In drLibPay.GetChildRows("cmopayma_cmocosma")
                                drCost.Delete()
                            Next
                            clsEstLibCostModel.UpdateCostItems()
                            clsEstLibCostModel.DT_CmoResMa.Clear()
                            clsEstLibCostModel.DT_CmoCosMa.Clear()
                            clsEstLibCostModel.FillCostItems()
                            clsEstLibCostModel.FillResources()
                        Else
                            drCopied.Delete()
                        End If
                    End If
                End If
            Next
            PastePayItems(defTemplate, 0, False)
        End Using
        bidcrm.StopWaitForm()
    End Sub

    ''' <summary>
    ''' Sets zero or starting defaults on the pay item cost, price, billing, plug and quote columns,
    ''' along with description, user, unit of measure, status and type. The lock flag defaults to
    ''' the string "0".
    ''' </summary>
    Sub PayItemDefaultValues(dt As DataTable)
        With dt
            .Columns("CmoPayDe").DefaultValue = "New Pay Item"
            .Columns("AlvariaCrBy").DefaultValue = curUser
            .Columns("AlvariaCrByDa").DefaultValue = DateTimeMySqlFormat(Now)
            .Columns("AlvariaMoBy").DefaultValue = curUser
            .Columns("CmoPayQt").DefaultValue = 1
            .Columns("CmoPayCostTot").DefaultValue = 0
            .Columns("CmoPayUm").DefaultValue = userDefUM
            .Columns("CmoPayCostUp").DefaultValue = 0
            .Columns("CmoPayCostMargin").DefaultValue = 0
            .Columns("CmoPayTakTot").DefaultValue = 0
            .Columns("CmoPayUnitBal").DefaultValue = 0
            .Columns("CmoPayUp").DefaultValue = 0
            .Columns("CmoPayTot").DefaultValue = 0
            .Columns("CmoPayQtyBilled").DefaultValue = 0
            .Columns("CmoPayQtyRem").DefaultValue = 0
            .Columns("CmoPayTot").DefaultValue = 0
            .Columns("CmoPayTotRem").DefaultValue = 0
            .Columns("CmoPayTotBilled").DefaultValue = 0
            .Columns("CmoPayRetTot").DefaultValue = 0
            .Columns("CmoPayId").DefaultValue = 0
            .Columns("CmoPayUpLock").DefaultValue = "0"
            .Columns("CmoPayCostLab").DefaultValue = 0
            .Columns("CmoPayCostLabHr").DefaultValue = 0
            .Columns("CmoPayCostMat").DefaultValue = 0
            .Columns("CmoPayCostEqp").DefaultValue = 0
            .Columns("CmoPayCostEqpHr").DefaultValue = 0
            .Columns("CmoPayCostSub").DefaultValue = 0
            .Columns("CmoPayCostOth").DefaultValue = 0
            .Columns("CmoPayDetailUp").DefaultValue = 0
            .Columns("CmoPayDetailTot").DefaultValue = 0
            .Columns("CmoPayCostPlugUp").DefaultValue = 0
            .Columns("CmoPayCostPlug").DefaultValue = 0
            .Columns("CmoPayCostQuoteUp").DefaultValue = 0
            .Columns("CmoPayCostQuote").DefaultValue = 0
            .Columns("CmoPayCostSource").DefaultValue = 1
            .Columns("CorMaId").DefaultValue = 0
            .Columns("CmoPayType").DefaultValue = 1
            .Columns("CmoPaySt").DefaultValue = 1
            .Columns("CmoPayCostPlugLabUp").DefaultValue = 0
            .Columns("CmoPayCostPlugEqpUp").DefaultValue = 0
            .Columns("CmoPayCostPlugMatUp").DefaultValue = 0
            .Columns("CmoPayCostPlugSubUp").DefaultValue = 0
            .Columns("CmoPayCostPlugOthUp").DefaultValue = 0
            .Columns("CmoPayCostPlugLabTot").DefaultValue = 0
            .Columns("CmoPayCostPlugEqpTot").DefaultValue = 0
            .Columns("CmoPayCostPlugMatTot").DefaultValue = 0
            .Columns("CmoPayCostPlugSubTot").DefaultValue = 0
            .Columns("CmoPayCostPlugOthTot").DefaultValue = 0
            .Columns("CmoRetPer").DefaultValue = 0
            .Columns("CmoRetTot").DefaultValue = 0
            .Columns("CmoPayExcTot").DefaultValue = 0
        End With
    End Sub

    ''' <summary>
    ''' Offers to unlock a locked pay item. The password is the project's lock password, or the
    ''' project id when none is set, compared as text. A match sets the lock flag to "0" on the row
    ''' the caller holds, and a wrong entry leaves it locked.
    ''' </summary>
    Sub PayItemLockCheck(ByRef payrow As DataRow, drPrjInfo As DataRow, Optional payItemUnlockPw As String = "")
        Dim ProjectId As Integer = payrow("PrjMaId")
        If payrow("CmoPayUpLock") = True Then
            If XtraMessageBox.Show("Pay Item Is locked, do you want to unlocK?", "Pay Item Lock", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If IsDBNull(drPrjInfo("PrjPayItemLockPw")) Then
                    payItemUnlockPw = ProjectId
                Else
                    payItemUnlockPw = drPrjInfo("PrjPayItemLockPw")
                End If
                If InputBox("Project Unlock Password (Default Is Prj Number)", "Pay Item Lock") = payItemUnlockPw Then
                    payrow("CmoPayUpLock") = "0"
                Else
                    XtraMessageBox.Show("Password was incorrect, please try again", "Pay Item Lock", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Prices each quote row of an RFQ contact from the resource library's CmoResLiBr, using 0 when
    ''' that value is empty. The total is quantity times unit rate, so 12 × 3.5 gives 42.
    ''' </summary>
    Sub PriceQuoteFromLibrary(dr_rfqcn As DataRow, clsCostModel As ClsPrjCmo)
        Dim quoteRows() As DataRow = dr_rfqcn.GetChildRows("rfqmacn_qtema")
        Dim drQuote As DataRow
        Dim resId As Integer
        Dim unitRate As Decimal
        For Each drQuote In quoteRows
            resId = drQuote("CmoResLiId")
            Dim qty As Decimal = drQuote("QteMaQty")
            If IsDBNull(dtResourceLibrary.Rows.Find(resId)("CmoResLiBr")) Then
                unitRate = 0
            Else
                unitRate = dtResourceLibrary.Rows.Find(resId)("CmoResLiBr")
            End If
            Dim total As Decimal = qty * unitRate
            drQuote("QteMaUp") = unitRate
            drQuote("QteMaTot") = total
        Next
    End Sub

    ''' <summary>
    ''' Creates the library cost model from the "Default Cost DB" setting when none exists, or
    ''' refills all its tables when one does. A setting that is not an integer shows a message and
    ''' loads nothing.
    ''' </summary>
    Sub RefreshPayItemLibrary()
        If IsNothing(clsEstLibCostModel) Then
            Try
                Dim DB_PrjId As String
                DB_PrjId = GetInstanceSetting("Default Cost DB")
                If Integer.TryParse(DB_PrjId, defTemplate) Then
                    If clsEstLibCostModel Is Nothing Then
                        clsEstLibCostModel = New ClsPrjCmo(defTemplate, 1, 0)
                    Else
                    End If
                Else
                    XtraMessageBox.Show("No default Estimate is setup.")
                    Exit Sub
                End If

            Catch ex As Exception
                XtraMessageBox.Show("Could not load Estimate Template", "Cost Database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            clsEstLibCostModel.FillCostModelTables(True)
        End If

    End Sub

    ''' <summary>
    ''' Opens one resource utilization dashboard for each project and resource description. The
    ''' title works as the key, so an existing one is not opened again. Any error while building or
    ''' docking the form is swallowed.
    ''' </summary>
    Sub ResourceUtilization(resId As Integer, curProject As Integer)
        Dim drResource As DataRow = dtResourceLibrary.Rows.Find(resId)
        Dim resDescription As String = drResource("CmoResLiDe")
        Dim formName As String = "Resource Utilization-" & curProject & "-" & resDescription
        If bidcrm.CheckForForm(formName) = True Then Exit Sub
        Dim dashboard As DevExpress.DashboardCommon.Dashboard = New Win_Dashboards.Resource_Utilization
        Dim frm As New frmDashboard(1)
        Try
            frm.Text = "Resource Utilization-" & curProject & "-" & resDescription
            frm.PrirolioDashboard = dashboard
            frm.MdiParent = mainForm
            frm.dbvMaster.Parameters("parProject").SelectedValue = curProject
            frm.dbvMaster.Parameters("parResource").SelectedValue = resId
            frm.Show()
            Dim doc As DevExpress.XtraBars.Docking2010.Views.BaseDocument = mainForm.documentManager.View.AddDocument(frm, Nothing)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Scrolls so the last rows are in view by placing the top row RowsShown rows above the last
    ''' one. For example, 50 rows with 20 shown put row 29 at the top. With 10 rows the result is
    ''' negative, so the top is set to 0.
    ''' </summary>
    Sub SetLastRow(dgv As GridView, Optional RowsShown As Integer = 20)
        With dgv
            Dim lastRowIndex As Integer = .RowCount - 1
            If lastRowIndex < 0 Then Exit Sub ' No rows to scroll to

            Dim firstVisibleRowIndex As Integer = lastRowIndex - RowsShown

            If firstVisibleRowIndex > 0 Then
                .TopRowIndex = firstVisibleRowIndex
            Else
                .TopRowIndex = 0 ' Show from the beginning if all rows fit
            End If
        End With
    End Sub
    ''' <summary>
    ''' Sets the project number on the header report and turns off its parameter prompt.
    ''' </summary>
    Sub SetupPrjHdrRpt(ByRef rpt As rptPrjHdr, prjNu As Integer)
        rpt.RequestParameters = False
        rpt.prjNumber = prjNu
    End Sub

    ''' <summary>
    ''' Loads every pay item, cost item and resource with CorMaId 0 into ds_WoPayItemUpdate. It then
    ''' links pay items to cost items and cost items to resources with constrained relations named
    ''' "1" and "2".
    ''' </summary>
    Sub UpdateCorPayItems()

        sqlCmoPayMaCor = "SELECT * FROM cmopayma WHERE CorMaId=0"
        sqlCmoCosMaCor = "SELECT * FROM cmocosma WHERE CorMaId=0"
        sqlCmoResMaCor = "SELECT * FROM cmoresma WHERE CorMaId=0"

        Dim dr As DataRelation
        LoadData(ds_WoPayItemUpdate, DT_CmoPayMaCor, TA_CmoPayMaCor, sqlCmoPayMaCor, "cmopayma", True)

        LoadData(ds_WoPayItemUpdate, DT_CmoCosMaCor, TA_CmoCosMaCor, sqlCmoCosMaCor, "cmocosma", True)


        LoadData(ds_WoPayItemUpdate, DT_CmoResMaCor, TA_CmoResMaCor, sqlCmoResMaCor, "cmoresma", True)


        dr = New DataRelation(1, DT_CmoPayMaCor.Columns("CmoPayId"), DT_CmoCosMaCor.Columns("CmoPayId"), True)
        ds_WoPayItemUpdate.Relations.Add(dr)

        dr = New DataRelation(2, DT_CmoCosMaCor.Columns("CmoCosMaId"), DT_CmoResMaCor.Columns("CmoCosMaId"), True)
        ds_WoPayItemUpdate.Relations.Add(dr)
    End Sub

    ''' <summary>
    ''' Saves the cost item library. When the save reports failure, the library is reloaded so the
    ''' grid matches the database again.
    ''' </summary>
    Sub UpdateCosLibrary()
        If UpdateDatatable(dtCostItemLibrary, taCostItemLibrary, "") = True Then
        Else
            Call RefreshCostItemLibrary(True)
        End If

    End Sub

    ''' <summary>
    ''' Asks for a PDF through UploadPdf and stops when no file content comes back. Otherwise the
    ''' document is saved and its id is read back after the save. That id is stored on the RFQ row
    ''' with status 77, and a document assignment row links the document to the RFQ table by name.
    ''' </summary>
    Sub UploadQuote(ByRef drRfq As DataRow, ByRef dtRfqCn As DataTable, taRfqCn As MySqlDataAdapter)

        Dim DR_DocBlob As DataRow = dtDocBlob.NewRow
        UploadPdf(DR_DocBlob)
        If IsDBNull(DR_DocBlob("DocMaBlob")) Then Exit Sub
        Dim ProjectId As Integer = drRfq("PrjMaId")
        Call ALVARIAValues(DR_DocBlob, True)
        DR_DocBlob("PrjMaId") = ProjectId
        Dim DocMaId As Integer
        DR_DocBlob("DocMaId") = DocMaId
        dtDocBlob.Rows.Add(DR_DocBlob)
        Call UpdateDocBlob()
        FillDatatable(dtDocuments, taDocuments, False)
        DocMaId = DR_DocBlob("DocMaId")
        drRfq("RfqMaCnStatus") = 77
        drRfq("RfqMaCnDocQuote") = DocMaId
        Call UpdateDatatable(dtRfqCn, taRfqCn, "")
        Dim drDocAssignment As DataRow
        drDocAssignment = dtDocAssignment.NewRow
        drDocAssignment("DocMaId") = DocMaId
        drDocAssignment("DocAssignId") = drRfq("RfqMaCnId")
        drDocAssignment("DocAssignTable") = dtRfqCn.TableName
        dtDocAssignment.Rows.Add(drDocAssignment)
        Call UpdateDocAssignment()

    End Sub

    ''' <summary>
    ''' Replaces a DBNull cost source with 1 and returns any other value unchanged.
    ''' </summary>
    Function ValidateCostSource(value As Object) As Object
        If IsDBNull(value) Then value = 1
        Return value
    End Function
    ''' <summary>
    ''' Converts any value to a decimal rounded to 8 places. Nothing, DBNull and text that does not
    ''' parse all give 0, so "abc" gives 0 and "1.234567891" gives 1.23456789 under a culture that
    ''' uses a dot as the decimal point.
    ''' </summary>
    Function ValidateDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0D
        End If

        Dim result As Decimal
        If Decimal.TryParse(value.ToString(), result) Then
            Return Math.Round(result, 8)
        Else
            Return 0D
        End If
    End Function
    ''' <summary>
    ''' Nothing and DBNull become an empty string. Any other value is converted with ToString.
    ''' </summary>
    Function ValidateText(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return String.Empty
        Else
            Return value.ToString()
        End If
    End Function

    ''' <summary>
    ''' Puts 0 into a field that holds DBNull so later arithmetic on the row does not meet a null.
    ''' </summary>
    Public Sub ValidateUpdateRowDecimal(ByRef dr As DataRow, field As String)
        If IsDBNull(dr(field)) Then
            dr(field) = 0.0
        End If
    End Sub

    ''' <summary>
    ''' Opens the quote document attached to an RFQ row. When no document is attached, it shows a
    ''' message and opens nothing.
    ''' </summary>
    Sub ViewQuote(drRfq As DataRow)
        Dim qteDocId As Integer
        If IsDBNull(drRfq("RfqMaCnDocQuote")) Then
            XtraMessageBox.Show("No Quote attached to RFQ, Upload Quote and Try again.", "View Quote")
            Exit Sub
        Else
            qteDocId = drRfq("RfqMaCnDocQuote")
        End If
        OpenDoc(qteDocId, False)

    End Sub
End Module
