' Opens one cost item (a work task) for editing, along with its resource lines. On load it reads
' the cost item row first, because that row supplies the pay item, change order and project ids
' that the other lookups need. It then binds one horizontal grid and several vertical grids to the
' same single-row cost table, and a resource grid to the resource table. Every edit follows the
' same order: post the editor, save both tables, run the server-side calculations, then reload
' both tables through their adapters. The reload works because each adapter's select command still
' carries the current cost item id.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports MySqlConnector
Imports CaltaBex
Imports DevExpress.XtraVerticalGrid.Events
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Public Class frmEditCostItem
    Dim PayItemId As Integer
    Dim ProjectId As Integer
    ''' <summary>
    ''' Taken from the project's PrjMaTarget when there is no change order, otherwise from the
    ''' change order row's PrjMaTarget, and passed to DefaultCmoValues during load.
    ''' </summary>
    Dim Markup As Decimal
    ''' <summary>
    ''' Used only by the load-time defaulting call. The production handler reads shift hours from
    ''' the cost item row's own ShiftHours column instead.
    ''' </summary>
    Dim ShiftHours As Decimal = 8
    ''' <summary>
    ''' Must be set by the caller before the form loads, because Load reads Rows(0) of the query
    ''' filtered by this id. Save and New later moves it to the newly inserted item.
    ''' </summary>
    Public CostItemId As Integer
    Dim ChangeOrderId As Integer

    Dim drPrjInfo As DataRow
    Dim drChangeOrder As DataRow
    Dim drPayItem As DataRow
    Dim drCostItem As DataRow

    Dim dsCostItem As New DataSet

    ''' <summary>
    ''' Each table is paired with its own adapter. Later refills and saves go through that adapter,
    ''' so they reuse the select command built in Load.
    ''' </summary>
    Dim dtProject As New DataTable
    Dim taProject As New MySqlDataAdapter
    Dim dtChangeOrder As New DataTable
    Dim taChangeOrder As New MySqlDataAdapter
    Dim dtPayItem As New DataTable
    Dim taPayItem As New MySqlDataAdapter
    Dim dtCostItem As New DataTable
    Dim taCostItem As New MySqlDataAdapter
    Dim dtResource As New DataTable
    Dim taResource As New MySqlDataAdapter

    Dim cmdProject As MySqlCommand
    Dim cmdChangeOrder As MySqlCommand
    Dim cmdPayItem As MySqlCommand
    Dim cmdCostItem As MySqlCommand
    Dim cmdResource As MySqlCommand

    ''' <summary>
    ''' Passed to both layout helpers, so the resource grid layout applied on open is the one saved
    ''' on close.
    ''' </summary>
    Dim GridLayoutId

    Private Sub frmEditCostItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim strProject As String = "SELECT * FROM prjma WHERE PrjMaId=@Project"
        Dim strChangeOrder = "SELECT * FROM corma WHERE CorMaId=@ChangeOrder"
        Dim strPayItem As String = "SELECT * FROM cmopayma WHERE CmoPayId=@PayItem"
        Dim strCostItem As String = "SELECT * FROM cmocosma WHERE CmoCosMaId=@CostItem"
        Dim strResource As String = "SELECT * FROM cmoresma WHERE CmoCosMaId=@CostItem"

        Using myConn As New MySqlConnection(csPrirolio)

            myConn.Open()
            cmdProject = New MySqlCommand(strProject, myConn)
            cmdPayItem = New MySqlCommand(strPayItem, myConn)
            cmdCostItem = New MySqlCommand(strCostItem, myConn)
            cmdResource = New MySqlCommand(strResource, myConn)

            ' The cost item and resource queries share the same id and are loaded first. The other
            ' ids are read from this row.
            cmdCostItem.Parameters.AddWithValue("@CostItem", CostItemId)
            cmdResource.Parameters.AddWithValue("@CostItem", CostItemId)
            LoadDataTableCmdPar(dtCostItem, taCostItem, cmdCostItem, True)
            ' The cost item and resource adapters are set up for their key columns because these
            ' two tables are written back by SaveData. The project, pay item and change order
            ' tables are only read.
            SetupAutoIncrement(taCostItem, "CmoCosMaId")
            drCostItem = dtCostItem.Rows(0)

            PayItemId = drCostItem("CmoPayId")
            ChangeOrderId = drCostItem("CorMaId")
            ProjectId = drCostItem("PrjMaId")

            cmdProject.Parameters.AddWithValue("@Project", ProjectId)
            LoadDataTableCmdPar(dtProject, taProject, cmdProject, True)
            drPrjInfo = dtProject.Rows(0)


            cmdPayItem.Parameters.AddWithValue("@PayItem", PayItemId)
            LoadDataTableCmdPar(dtPayItem, taPayItem, cmdPayItem, True)
            LoadDataTableCmdPar(dtResource, taResource, cmdResource, True)
            SetupAutoIncrement(taResource, "CmoResMaId")
            drPayItem = dtPayItem.Rows(0)

            ' A ChangeOrderId of 0 means the item belongs to the base project, so no change order
            ' row is loaded. Any other value loads that change order and takes its markup.
            Select Case ChangeOrderId
                Case 0
                    Markup = drPrjInfo("PrjMaTarget")

                    CostModel.DefaultCmoValues(dtPayItem, dtCostItem, dtResource, ProjectId, ShiftHours, Markup, 0, 1, 1)

                Case Else
                    cmdChangeOrder = New MySqlCommand(strChangeOrder, myConn)
                    cmdChangeOrder.Parameters.AddWithValue("@ChangeOrder", ChangeOrderId)
                    LoadDataTableCmdPar(dtChangeOrder, taChangeOrder, cmdChangeOrder, True)
                    drChangeOrder = dtChangeOrder.Rows(0)
                    Markup = drChangeOrder("PrjMaTarget")
                    CostModel.DefaultCmoValues(dtPayItem, dtCostItem, dtResource, ProjectId, ShiftHours, Markup, ChangeOrderId, 2, 2)

            End Select

        End Using

        Dim strCostItemId As String
        Dim TagCostId As String

        ' Tag leaves out the editable description, so it stays the same when the title changes.
        ' Only the title is cut to 50 characters.
        strCostItemId = ProjectId & " Work Task - " & CostItemId.ToString & " " & drCostItem("CmoCosMaDe")
        TagCostId = ProjectId & "Work Task-" & CostItemId.ToString

        strCostItemId = TruncateString(strCostItemId, 50)

        Me.Text = strCostItemId
        Me.Tag = TagCostId
        ' All vertical grids share the one-row cost table, so each panel shows a different set of
        ' columns of the same record.
        grcCostItem.DataSource = dtCostItem
        vgcProduction.DataSource = dtCostItem
        vgcPlugValues.DataSource = dtCostItem
        vgcQuoteValues.DataSource = dtCostItem
        vgcResource.DataSource = dtCostItem
        grcResource.DataSource = dtResource
        ' Lookup editors come from the shared DropDowns holder, so codes stored in the rows are
        ' shown with their descriptions.
        colCostSource.ColumnEdit = DropDowns.rilCostSource
        grcResource.DataSource = dtResource
        colResourceType.ColumnEdit = DropDowns.rilResType
        colResourceDesc.ColumnEdit = DropDowns.rilResLibCodeDesc
        colCmoCosMaQ1Um.ColumnEdit = DropDowns.rilUm
        rowAwardedVendor.Properties.RowEdit = DropDowns.rilAddCompany
        CostSourceHighlight()
        SystemGridLayout(dgvResource, GridLayoutId)
        dgvResource.ExpandAllGroups()

        ' Registers the form as a document in the main form's document manager rather than as a
        ' free window.
        mainForm.documentManager.View.AddDocument(Me, Nothing)


    End Sub
    ''' <summary>
    ''' Bolds every row of the panel that matches the item's cost source and sets the other panels
    ''' to regular. Source 1 bolds the resource panel, 2 the plug panel and 3 the quote panel; any
    ''' other value leaves all three regular. UseFont must be switched on, or the assigned fonts are
    ''' not applied.
    ''' </summary>
    Private Sub CostSourceHighlight()

        For Each row As DevExpress.XtraVerticalGrid.Rows.BaseRow In vgcResource.Rows
            row.AppearanceCell.Options.UseFont = True

            row.AppearanceHeader.Options.UseFont = True

            If drCostItem("CmoCosSource") = 1 Then
                row.AppearanceHeader.Font = New Font(row.Appearance.Font, FontStyle.Bold)
                row.AppearanceCell.Font = New Font(row.Appearance.Font, FontStyle.Bold)

            Else
                row.AppearanceHeader.Font = New Font(row.Appearance.Font, FontStyle.Regular)
                row.AppearanceCell.Font = New Font(row.Appearance.Font, FontStyle.Regular)

            End If

        Next

        For Each row As DevExpress.XtraVerticalGrid.Rows.BaseRow In vgcPlugValues.Rows
            row.AppearanceCell.Options.UseFont = True

            row.AppearanceHeader.Options.UseFont = True
            If drCostItem("CmoCosSource") = 2 Then
                row.AppearanceHeader.Font = New Font(row.Appearance.Font, FontStyle.Bold)
                row.AppearanceCell.Font = New Font(row.Appearance.Font, FontStyle.Bold)

            Else
                row.AppearanceHeader.Font = New Font(row.Appearance.Font, FontStyle.Regular)
                row.AppearanceCell.Font = New Font(row.Appearance.Font, FontStyle.Regular)
            End If

        Next
        For Each row As DevExpress.XtraVerticalGrid.Rows.BaseRow In vgcQuoteValues.Rows
            row.AppearanceCell.Options.UseFont = True

            row.AppearanceHeader.Options.UseFont = True
            If drCostItem("CmoCosSource") = 3 Then
                row.AppearanceHeader.Font = New Font(row.Appearance.Font, FontStyle.Bold)
                row.AppearanceCell.Font = New Font(row.Appearance.Font, FontStyle.Bold)

            Else
                row.AppearanceHeader.Font = New Font(row.Appearance.Font, FontStyle.Regular)
                row.AppearanceCell.Font = New Font(row.Appearance.Font, FontStyle.Regular)
            End If

        Next
    End Sub
    ''' <summary>
    ''' Every edit here is turned into one value, CmoCosMaHr; the other production fields are then
    ''' derived by Prirolio_CostHoursUpdate after saving. An input of zero clears all seven
    ''' production fields instead of dividing by it.
    ''' </summary>
    Private Sub vgcProduction_CellValueChanged(sender As Object, e As DevExpress.XtraVerticalGrid.Events.CellValueChangedEventArgs) Handles vgcProduction.CellValueChanged
        ' Each branch below converts the edited production measure into hours, written to
        ' CmoCosMaHr. A zero input, or a zero labor count where one is divided by, clears all
        ' seven production fields instead.
        With drCostItem
            Dim resDec As Decimal
            ' The item quantity, which every rate-based branch divides by or multiplies with.
            Dim QtyAsManhour As Decimal = .Item("CmoCosMaQ1")
            Dim LabCount As Decimal = .Item("CmoCosLabCount")
            ' Shadows the form-level ShiftHours, so the per-item shift length from the row is used
            ' here.
            Dim ShiftHours As Decimal = .Item("ShiftHours")

            Select Case e.Row.Name
                Case rowHours.Name
                Case rowQtyHr.Name
                    Dim HoursDec As Decimal = e.Value
                    If HoursDec = 0 Then
                        .Item("CmoCosMaHr") = 0
                        .Item("CmoCosDay") = 0
                        .Item("CmoCosQtyDay") = 0
                        .Item("CmoCosQtyHr") = 0
                        .Item("CmoCosResLabHr") = 0
                        .Item("CmoCosQtyMH") = 0
                        .Item("CmoCosMHQty") = 0

                    Else
                        ' Quantity per hour input: hours = quantity / rate. For example 120 / 15 =
                        ' 8 hours.
                        resDec = QtyAsManhour / HoursDec
                        ' Stored rounded to eight decimals.
                        .Item("CmoCosMaHr") = (resDec.ToString("n8"))
                    End If

                    'since now we want everything based on Manhour the selection will drive either Duration or newly added manhours. everything else should remain the same

                Case rowDay.Name
                    Dim DayDec As Decimal = e.Value
                    If DayDec = 0 Then
                        .Item("CmoCosMaHr") = 0
                        .Item("CmoCosDay") = 0
                        .Item("CmoCosQtyDay") = 0
                        .Item("CmoCosQtyHr") = 0
                        .Item("CmoCosResLabHr") = 0
                        .Item("CmoCosQtyMH") = 0
                        .Item("CmoCosMHQty") = 0

                    Else
                        ' Days input: hours = days × shift hours. For example 2 × 8 = 16.
                        resDec = DayDec * ShiftHours
                        .Item("CmoCosMaHr") = (resDec.ToString("n8"))
                    End If
                Case rowQtyDay.Name
                    Dim QtyDayDec As Decimal = e.Value
                    If QtyDayDec = 0 Then
                        .Item("CmoCosMaHr") = 0
                        .Item("CmoCosDay") = 0
                        .Item("CmoCosQtyDay") = 0
                        .Item("CmoCosQtyHr") = 0
                        .Item("CmoCosResLabHr") = 0
                        .Item("CmoCosQtyMH") = 0
                        .Item("CmoCosMHQty") = 0

                    Else
                        ' Quantity per day input: hours = (quantity / daily rate) × shift hours.
                        ' For example (120 / 60) × 8 = 16.
                        resDec = ((QtyAsManhour / QtyDayDec) * ShiftHours)
                        .Item("CmoCosMaHr") = (resDec.ToString("n8"))
                    End If

                Case rowManhour.Name
                    Dim ManHoursDec As Decimal = .Item("CmoCosLabCount")
                    Dim QtyDec As Decimal = e.Value

                    If QtyDec = 0 OrElse ManHoursDec = 0 Then
                        .Item("CmoCosMaHr") = 0
                        .Item("CmoCosDay") = 0
                        .Item("CmoCosQtyDay") = 0
                        .Item("CmoCosQtyHr") = 0
                        .Item("CmoCosResLabHr") = 0
                        .Item("CmoCosQtyMH") = 0
                        .Item("CmoCosMHQty") = 0

                    Else
                        ' Hours = manhours / labor count, e.g. 48 / 3 = 16. A labor count of zero
                        ' clears the fields above instead.
                        resDec = QtyDec / ManHoursDec
                        .Item("CmoCosMaHr") = (resDec.ToString("n8"))
                    End If

                Case rowManhourQty.Name
                    Dim QtyAsManHoursDec As Decimal = .Item("CmoCosLabCount")
                    Dim QtyManHoursDec As Decimal = e.Value
                    ' Manhours per unit times quantity gives total manhours. For example 0.5 × 120
                    ' = 60.
                    Dim NewQtyAsManhour As Decimal = QtyManHoursDec * QtyAsManhour

                    If QtyManHoursDec = 0 OrElse QtyAsManHoursDec = 0 Then
                        .Item("CmoCosMaHr") = 0
                        .Item("CmoCosDay") = 0
                        .Item("CmoCosQtyDay") = 0
                        .Item("CmoCosQtyHr") = 0
                        .Item("CmoCosResLabHr") = 0
                        .Item("CmoCosQtyMH") = 0
                        .Item("CmoCosMHQty") = 0

                    Else
                        ' Total manhours divided by labor count gives hours. For example 60 / 3 =
                        ' 20.
                        resDec = NewQtyAsManhour / QtyAsManHoursDec
                        .Item("CmoCosMaHr") = (resDec.ToString("n8"))
                    End If

                Case rowQtyManhour.Name
                    Dim QtyAsManHoursDec As Decimal = .Item("CmoCosLabCount")
                    Dim QtyManHoursDec As Decimal = e.Value
                    Dim NewQtyAsManhour As Decimal

                    If QtyManHoursDec = 0 OrElse QtyAsManHoursDec = 0 Then
                        .Item("CmoCosMaHr") = 0
                        .Item("CmoCosDay") = 0
                        .Item("CmoCosQtyDay") = 0
                        .Item("CmoCosQtyHr") = 0
                        .Item("CmoCosResLabHr") = 0
                        .Item("CmoCosQtyMH") = 0
                        .Item("CmoCosMHQty") = 0

                    Else
                        ' Quantity per manhour input: quantity / rate gives manhours, then
                        ' dividing by labor count gives hours. For example 120 / 2 = 60 and 60 / 3
                        ' = 20.
                        NewQtyAsManhour = QtyAsManhour / QtyManHoursDec
                        resDec = NewQtyAsManhour / QtyAsManHoursDec
                        .Item("CmoCosMaHr") = (resDec.ToString("n8"))
                    End If

            End Select

        End With
        ' The new hours must reach the table and the database before the stored procedure runs,
        ' because the procedure reads the saved row.
        vgcProduction.PostEditor()
        vgcProduction.UpdateFocusedRecord()
        SaveData()
        Using myConn As New MySqlConnection(csPrirolio)

            myConn.Open()
            Dim strCostHoursUpdate As String = "CALL Prirolio_CostHoursUpdate(@CostItem)"
            Dim cmdCostHoursUpdate As New MySqlCommand(strCostHoursUpdate, myConn)
            cmdCostHoursUpdate.Parameters.AddWithValue("@CostItem", CostItemId)
            ' Derives the remaining production fields on the server from the saved CmoCosMaHr.
            cmdCostHoursUpdate.ExecuteNonQuery()

        End Using

        ' Project totals are recalculated after the item changes, and the tables are reloaded so
        ' the form shows the values computed on the server.
        clsCostModel.ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")
        FillCostItem()


    End Sub

    Private Sub vgcProduction_RecordUpdated(sender As Object, e As RecordObjectEventArgs) Handles vgcProduction.RecordUpdated

    End Sub

    Private Sub dgvCostItem_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvCostItem.RowUpdated

    End Sub

    Private Sub dgvCostItem_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvCostItem.CellValueChanged
        ' Saved before any branch below, so the server-side routines work on the edited values.
        dgvCostItem.PostEditor()
        dgvCostItem.UpdateCurrentRow()
        SaveData()
        Dim strCostItemId As String

        Select Case e.Column.FieldName
            ' A description change is shown in the title at once. The title uses the "Cost Item"
            ' wording also used by FillCostItem.
            Case "CmoCosMaDe"
                strCostItemId = ProjectId & " Cost Item - " & CostItemId.ToString & " " & drCostItem("CmoCosMaDe")
                strCostItemId = TruncateString(strCostItemId, 50)
                Me.Text = strCostItemId
        End Select

        Select Case e.Column.Name
            ' A quantity edit runs the quantity-change routine for this item before any
            ' recalculation.
            Case colCmoCosMaQ1.Name
                clsCostModel.ExecuteCostQtyChange(CostItemId)

        End Select

        ' Only columns tagged "Calc" trigger the project recalculation and reload.
        If e.Column.Tag = "Calc" Then
            clsCostModel.ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")
            FillCostItem()
        End If

        CostSourceHighlight()

    End Sub

    Private Sub FillCostItem(Optional ClearData As Boolean = False)

        Try
            If ClearData = True Then
                dtResource.Clear()
                dtCostItem.Clear()

            End If
            'Cost Data
            FillDatatable(dtCostItem, taCostItem, False)
            FillDatatable(dtResource, taResource, False)
            drCostItem = dtCostItem.Rows(0)

            Dim strCostItemId As String
            strCostItemId = ProjectId & " Cost Item - " & drCostItem("CmoCosMaId").ToString & " " & drCostItem("CmoCosMaDe")
            strCostItemId = TruncateString(strCostItemId, 50)
            Me.Text = strCostItemId

        Catch ex As Exception
            XtraMessageBox.Show("Error filling Cost Item: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    Private Sub btnSaveAndClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSaveAndClose.ItemClick
        SaveAndContine()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each editor is posted and closed, and its row committed, so values still in an active cell
    ''' reach the data tables before SaveData writes them.
    ''' </summary>
    Private Sub SaveAndContine()
        dgvCostItem.PostEditor()
        dgvCostItem.CloseEditor()
        dgvCostItem.UpdateCurrentRow()

        vgcProduction.PostEditor()
        vgcProduction.CloseEditor()
        vgcProduction.UpdateFocusedRecord()

        vgcPlugValues.PostEditor()
        vgcPlugValues.CloseEditor()
        vgcPlugValues.UpdateFocusedRecord()

        dgvResource.PostEditor()
        dgvResource.CloseEditor()
        dgvResource.UpdateCurrentRow()

        SaveData()

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim selRows As List(Of DataRow)
        selRows = modDevGrid.GetSelectedGridRows(dgvCostItem)
        ' The rows selected in the cost item grid are passed with the resource table and its
        ' adapter to ResourceSelection.
        CostModel.ResourceSelection(selRows, dtResource, taResource, ProjectId)

        ' reCalc the new added area
        clsCostModel.ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")
        FillCostItem()

        dgvResource.ExpandAllGroups()
    End Sub

    Private Sub vgcPlugValues_CellValueChanged(sender As Object, e As DevExpress.XtraVerticalGrid.Events.CellValueChangedEventArgs) Handles vgcPlugValues.CellValueChanged
        Try
            With drCostItem
                Dim resDec, QtyAsManhour As Decimal

                QtyAsManhour = .Item("CmoCosMaQ1")

                ' The edited row's Tag chooses the plug calculation: "10" runs mode 1 and "20"
                ' runs mode 2. Any other tag only saves and recalculates.
                Dim upOrTot As String = e.Row.Tag
                vgcProduction.PostEditor()
                vgcProduction.UpdateFocusedRecord()
                SaveData()


                Select Case upOrTot
                    Case "10"
                        clsCostModel.ExecuteCostItemPlugCalc(CostItemId, 1)
                    Case "20"
                        clsCostModel.ExecuteCostItemPlugCalc(CostItemId, 2)
                End Select
                clsCostModel.ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")
                FillCostItem()

            End With
        Catch ex As Exception
            XtraMessageBox.Show("Error updating cost item data: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSaveAndNew_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSaveAndNew.ItemClick
        SaveAndContine()
        ' The current item is saved first. InsertCostItems is given the same pay item and project
        ' rows. The command parameters are then set to CostItemId, so the cleared refill loads the
        ' item it now holds.
        CostModel.InsertCostItems(dtCostItem, taCostItem, drPayItem, drPrjInfo, CostItemId, "", False)
        cmdCostItem.Parameters("@CostItem").Value = CostItemId
        cmdResource.Parameters("@CostItem").Value = CostItemId

        FillCostItem(True)
        drCostItem = dtCostItem.Rows(0)
    End Sub

    Private Sub dgvResource_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvResource.CellValueChanged
        ' The data row is fetched before posting, because UpdateResourceFromGrid needs it together
        ' with the change arguments after the save.
        Dim dr As DataRow = dgvResource.GetDataRow(e.RowHandle)
        dgvResource.PostEditor()
        dgvResource.UpdateCurrentRow()
        SaveData()
        CostModel.UpdateResourceFromGrid(dr, e)

        clsCostModel.ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")
        bidcrm.StopWaitForm()
        FillCostItem()

    End Sub

    Private Sub RibbonControl_Click(sender As Object, e As EventArgs) Handles RibbonControl.Click

    End Sub

    Private Sub frmEditCostItem_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Stores the resource grid layout under GridLayoutId so the next open restores it.
        SaveGridLayout(dgvResource, GridLayoutId, True)
    End Sub

    Private Sub frmEditCostItem_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation, including right after Load, so changes made to this item in
        ' other windows are shown when the form regains focus.
        FillCostItem(True)

    End Sub

    ''' <summary>
    ''' The cost item is written before the resources. Each write has its own error handler, so a
    ''' failure in one does not stop the other.
    ''' </summary>
    Private Sub SaveData()
        Try
            UpdateDatatable(dtCostItem, taCostItem, "")
        Catch ex As Exception
            XtraMessageBox.Show("Error saving cost item data: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Try
            UpdateDatatable(dtResource, taResource, "")
        Catch ex As Exception
            XtraMessageBox.Show("Error saving resource data: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSave.ItemClick
        SaveAndContine()
    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDelete.ItemClick

        ' The deletion only takes effect in the database when SaveData writes the resource table.
        ' The totals are then recalculated and reloaded.
        dgvResource.DeleteSelectedRows()
        SaveData()
        clsCostModel.ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")
        FillCostItem()
        bidcrm.StopWaitForm()

    End Sub

    Private Sub splCostDetails_Resize(sender As Object, e As EventArgs) Handles splCostDetails.Resize
        ' Applied again on every resize, so the split setting stays in effect as the form size
        ' changes.
        SetSplitWidth(splCostDetails, 50)
    End Sub

    Private Sub btnUpdateCostDB_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpdateCostDB.ItemClick
        ' Passes the cost item grid, table and adapter to the cost database routine.
        modCostDB.SendWorkTaskToCostDB(dgvCostItem, dtCostItem, taCostItem)
    End Sub
End Class
