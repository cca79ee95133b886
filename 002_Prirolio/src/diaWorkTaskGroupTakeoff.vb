' Lists active work task groups with their summed material cost in a grid, so the user can enter
' takeoff quantities and import each group as a pay item into one project and change order. Load
' builds the base query and runs it once through LoadDataTableCmd with the shared command and
' adapter. After that, trade selection and Show All only rewrite that command's text and refill
' the same table, so every later refill depends on Load having run first. Add to Project, the
' PlanSwift button and the route buttons all work on the rows of that one DataTable, and the route
' buttons fill in its Distance and RouteDuration columns.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports MySqlConnector
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Spreadsheet
Imports CaltaBex

Public Class diaWorkTaskGroupTakeoff
    ''' <summary>
    ''' Grid source; refilled in place, so the grid binding set in Load stays valid across trade
    ''' changes.
    ''' </summary>
    Private dtWorkTaskGroupTakeoff As New DataTable
    Private taWorkTaskGroupTakeoff As New MySqlDataAdapter
    ''' <summary>
    ''' Created in Load and reused afterwards; only its CommandText changes when switching between
    ''' all groups and a trade filter.
    ''' </summary>
    Private cmdWorkTaskGroupTakeoff As MySqlCommand
    ''' <summary>
    ''' Base query, kept unchanged so each trade filter is appended to a clean copy rather than to a
    ''' previous filter.
    ''' </summary>
    Private sqlWorkTaskGroupAll As String
    Private sqlWorkTaskGroupTrade As String
    Public dtPayItemImport As New DataTable
    Public taPayItemImport As New MySqlDataAdapter
    Public sqlPayItemImport As String
    Public cmdPayItemImport As MySqlCommand
    Private GridLayoutId
    Dim TargetProject As Integer
    Dim TargetChangeOrder As Integer
    Public NewPayItemId As Integer
    Public TakeoffInPlanswift As Boolean
    ''' <summary>
    ''' Add to Project only acts when this is "WorkTaskGroup"; ShowTradeSelection sets it to that
    ''' value.
    ''' </summary>
    Dim TakeoffType As String = "WorkTaskGroup"
    ''' <summary>
    ''' Every import in this dialog targets the project and change order given here.
    ''' </summary>
    Public Sub New(ProjectId As Integer, ChangeOrderId As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TargetProject = ProjectId
        TargetChangeOrder = ChangeOrderId
    End Sub
    Private Sub diaPayItemImportTemplate_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Using cnPrirolio As New MySqlConnection(csPrirolio)
            cnPrirolio.Open()
            ' TakeoffQuantity, Distance and RouteDuration start as zero columns for the user and
            ' the route calculation to fill. MaterialCost sums CmoResLiBr over resource lines of
            ' type 300 for all tasks in the group; the LEFT JOIN leaves it NULL for groups with no
            ' such lines. The string ends with the WHERE clause so a trade filter can be appended
            ' with AND.
            sqlWorkTaskGroupAll = "SELECT wg.Id,wg.GroupDescription 'Description',0.0000 'TakeoffQuantity',wg.Um,wg.TradeId,wg.Location,0.0000 'Distance',0.0000 'RouteDuration',
wtgm.MaterialCost

FROM worktask_group wg 
LEFT JOIN (SELECT wgt.WorkTaskGroupId, SUM(rl.CmoResLiBr)  'MaterialCost'

FROM cmoresli rl
JOIN worktask_resources wtr ON rl.CmoResLiUi=wtr.ResourceId
JOIN cmocoslib cl ON cl.CmoCosLibId=wtr.WorkTaskId
JOIN worktask_group_tasks wgt ON wgt.WorkTaskId=cl.CmoCosLibId


WHERE rl.CmoResLiTy=300

GROUP BY wgt.WorkTaskGroupId) wtgm ON wtgm.WorkTaskGroupId=wg.Id

WHERE wg.Active=1
"
            cmdWorkTaskGroupTakeoff = New MySqlCommand(sqlWorkTaskGroupAll, cnPrirolio)

            LoadDataTableCmd(taWorkTaskGroupTakeoff, cmdWorkTaskGroupTakeoff, dtWorkTaskGroupTakeoff, False)

        End Using

        grcImportTemplate.DataSource = dtWorkTaskGroupTakeoff
        colTdeId.ColumnEdit = rilTrades
        SystemGridLayout(dgvTakeoffTemplate, GridLayoutId)

        ' The user setting decides whether the first load shows every group or asks for a trade
        ' first.
        If GetUserSetting("Load All Pay Items") = "1" Then
            ShowAllPayItems()
        Else
            ShowTradeSelection()
        End If

        ' With locations enabled, multi-row selection is turned on so several rows can be shown on
        ' the map together.
        If GetInstanceSetting("Locations") = "1" Then
            pgrLocation.Visible = True
            dgvTakeoffTemplate.OptionsSelection.MultiSelect = True
            dgvTakeoffTemplate.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect
        End If
    End Sub
    ''' <summary>
    ''' Opens the trade list for a single choice. OK filters the grid to the focused trade node.
    ''' Cancel falls back to loading all groups, so the grid is never left on the results of an
    ''' unrun query.
    ''' </summary>
    Private Sub ShowTradeSelection()
        TakeoffType = "WorkTaskGroup"
        Using frmTdeSetup As New frmTdeSetup
            frmTdeSetup.pgrTradeFunctions.Visible = False
            frmTdeSetup.Text = "Select Trade for Takeoff"
            frmTdeSetup.formType = "Dialog"
            frmTdeSetup.tlsTrades.OptionsSelection.MultiSelect = False
            frmTdeSetup.tlsTrades.OptionsBehavior.Editable = False
            frmTdeSetup.ShowDialog()

            If frmTdeSetup.DialogResult = Windows.Forms.DialogResult.OK Then
                Dim TargetTradeId As Integer = frmTdeSetup.tlsTrades.GetFocusedRowCellValue(frmTdeSetup.tlcTradeId)
                StartWaitForm("Prirolio", "Loading...")
                SyncTreeToGridTradeWorkTaskGroup(frmTdeSetup.tlsTrades.FocusedNode)
            Else
                cmdWorkTaskGroupTakeoff.CommandText = sqlWorkTaskGroupAll
                FillWorkTaskGroupTakeoff(True)
            End If
            StopWaitForm()
        End Using
    End Sub
#Region "Show Pay Items Buttons"
    Private Sub btnShowAllPayItems_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowAllPayItems.ItemClick
        ShowAllPayItems()
    End Sub
    Private Sub ShowAllPayItems()
        StartWaitForm("Loading All Pay Items", "Loading...")
        cmdWorkTaskGroupTakeoff.CommandText = sqlWorkTaskGroupAll
        FillWorkTaskGroupTakeoff(True)
        StopWaitForm()
    End Sub
#End Region

#Region "Filter Methods"
    ''' <summary>
    ''' Collects TdeId values from the given node through ProcessNodes and reloads only groups in
    ''' those trades. If no ids are collected, it returns and leaves the grid unchanged.
    ''' </summary>
    Public Sub SyncTreeToGridTradeWorkTaskGroup(parentNode As DevExpress.XtraTreeList.Nodes.TreeListNode)
        Dim targetList As New List(Of String)
        Dim targetColumn As String = "TdeId"

        ProcessNodes(parentNode, targetList, targetColumn)

        If targetList.Count = 0 Then
            Exit Sub
        End If


        ' For ids 3 and 7 this appends "  AND TradeId IN(3,7)" to the base query's WHERE clause.
        sqlWorkTaskGroupTrade = sqlWorkTaskGroupAll & "  AND TradeId IN(" & String.Join(",", targetList) & ")"
        cmdWorkTaskGroupTakeoff.CommandText = sqlWorkTaskGroupTrade
        dtWorkTaskGroupTakeoff.Clear()
        FillWorkTaskGroupTakeoff()

    End Sub
#End Region

    ''' <summary>
    ''' Without ClearData the fill goes into the existing rows of the table.
    ''' </summary>
    Private Sub FillWorkTaskGroupTakeoff(Optional ClearData As Boolean = False)
        If ClearData Then dtWorkTaskGroupTakeoff.Clear()

        FillDatatable(dtWorkTaskGroupTakeoff, taWorkTaskGroupTakeoff, False)
    End Sub
    Private Sub FillPayItemTakeoff(Optional ClearData As Boolean = False)
        If ClearData Then dtPayItemImport.Clear()

        FillDatatable(dtPayItemImport, taPayItemImport, False)
    End Sub
    Private Sub btnShowDefLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    ''' <summary>
    ''' Pending cell edits are committed first, so a quantity still being typed counts toward the
    ''' import.
    ''' </summary>
    Private Sub btnAddToProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddToProject.ItemClick
        CommitCellChanges(dgvTakeoffTemplate)
        StartWaitForm("Adding Pay Items To Project", "Loading...")

        Select Case TakeoffType
            Case "WorkTaskGroup"
                ' The test is for nonzero, so negative quantities are imported as well.
                Dim NumPayItems As Integer = dtWorkTaskGroupTakeoff.Select("TakeoffQuantity<>0").Length
                If NumPayItems <> 0 Then

                Else
                    StopWaitForm()
                    XtraMessageBox.Show("No Pay Item Qty's entered, please enter qty's to import and try again.", "Pay Item Takeoff")
                    Exit Sub
                End If


                For Each ittk As DataRow In dtWorkTaskGroupTakeoff.Select("TakeoffQuantity<>0")
                    ' A Decimal set to Nothing is 0, so a DBNull distance or duration is passed to
                    ' the import as 0.
                    Dim distance As Decimal = Nothing
                    If ittk("Distance") IsNot DBNull.Value Then
                        distance = ittk("Distance")
                    End If
                    Dim routeDuration As Decimal = Nothing
                    If ittk("RouteDuration") IsNot DBNull.Value Then
                        routeDuration = ittk("RouteDuration")
                    End If
                    ' Each row becomes its own pay item, created with its takeoff quantity and any
                    ' route values computed by the Routes button.
                    Dim NewCmoCosPayId As Integer = CostModel.ExecuteImportWorkTaskGroup(ittk("Id"), TargetProject, TargetChangeOrder, 1, ittk("TakeoffQuantity"), distance, routeDuration)

                    'Add Event History - Added Pay Item
                    EventNewValue = ittk("TakeoffQuantity").ToString
                    AddEventHistory("Add Pay Item", "Added Pay Item to Project " & GetPrjDesc(TargetProject, False), "Pay Item", NewCmoCosPayId, TargetProject, "", "", False)

                Next


                StopWaitForm()
                Me.Close()
        End Select


        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' The layout is saved on every close path, including Cancel and the close after a successful
    ''' import.
    ''' </summary>
    Private Sub diaPayItemImportTemplate_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveGridLayout(dgvTakeoffTemplate, GridLayoutId, True)
    End Sub

#Region "Grid Button Methods"
    Private Sub btnExpand_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExpand.ItemClick
        CommitCellChanges(dgvTakeoffTemplate)
        dgvTakeoffTemplate.ExpandAllGroups()
    End Sub

    Private Sub btnCollapseAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCollapseAll.ItemClick
        CommitCellChanges(dgvTakeoffTemplate)
        dgvTakeoffTemplate.CollapseAllGroups()
    End Sub
    Private Sub btnClearFilter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClearFilter.ItemClick
        CommitCellChanges(dgvTakeoffTemplate)
        dgvTakeoffTemplate.ActiveFilter.Clear()
    End Sub
#End Region
    ''' <summary>
    ''' Ctrl+Insert runs Add to Project, and e.Handled keeps the grid from processing the key as
    ''' well.
    ''' </summary>
    Private Sub dgvImportTemplate_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgvTakeoffTemplate.KeyDown
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        If e.Control AndAlso e.KeyCode = Keys.Insert Then
            Dim CellValue = view.GetFocusedValue
            btnAddToProject.PerformClick()
            e.Handled = True
        End If

    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Needs exactly one selected row. It imports that group with quantity 1 and zero distance and
    ''' duration, then exposes NewPayItemId and TakeoffInPlanswift to the caller. If the import
    ''' throws, the error is shown and project details are recalculated with "%".
    ''' </summary>
    Private Sub btnTakeoffInPlanswift_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTakeoffInPlanswift.ItemClick
        With dgvTakeoffTemplate
            If ValidateGridRow(dgvTakeoffTemplate, "Takeoff in Planswift", True) = True Then
                If .SelectedRowsCount = 1 Then
                    Dim ForgeItem As DataRow = dgvTakeoffTemplate.GetFocusedDataRow
                    Dim TargetProject As Integer = Me.TargetProject
                    Dim TargetChangeOrder As Integer = Me.TargetChangeOrder
                    Try
                        NewPayItemId = CostModel.ExecuteImportWorkTaskGroup(ForgeItem("Id"), Me.TargetProject, Me.TargetChangeOrder, 1, 1, 0, 0)
                        TakeoffInPlanswift = True
                    Catch ex As Exception
                        XtraMessageBox.Show("Calculation Error: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        clsCostModel.ExecuteCalcProjectDetails(TargetProject, TargetChangeOrder, "%")
                    End Try
                End If
            End If
        End With

        ' The dialog returns OK even when the row check fails or nothing is imported, so callers
        ' must check TakeoffInPlanswift.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Private Sub btnSelectTrade_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelectTrade.ItemClick
        ShowTradeSelection()
    End Sub

    ''' <summary>
    ''' Computes the distance and duration from the project location to each visible group's
    ''' Location company. It then shows those columns and sorts by duration, so the nearest groups
    ''' come first.
    ''' </summary>
    Private Sub btnRoutes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRoutes.ItemClick
        StartWaitForm("Calculating Routes", "Loading...")
        Dim ProjectLocation As String = GetProjectLocation(TargetProject)
        Dim gvItems As DevExpress.XtraGrid.Views.Grid.GridView = dgvTakeoffTemplate

        ' Gather the data rows of all non-group rows
        Dim dataRows As New List(Of DataRow)
        ' RowCount with GetVisibleRowHandle walks the rows as currently filtered and grouped,
        ' including group rows, which are skipped below.
        For i As Integer = 0 To gvItems.RowCount - 1
            Dim rh As Integer = gvItems.GetVisibleRowHandle(i)
            If Not gvItems.IsGroupRow(rh) Then
                Dim dataRow As DataRow = gvItems.GetDataRow(rh)
                If dataRow IsNot Nothing Then
                    dataRows.Add(dataRow)
                End If
            End If
        Next


        For Each row As DataRow In dataRows
            Dim NoteId As Integer = row("Id")
            ' Location is a key into DT_AddCoMa. Rows with no location or no matching company keep
            ' their previous Distance and RouteDuration.
            If row("Location") Is DBNull.Value Then Continue For
            Dim TargetCompany As String = row("Location")
            Dim drCompany As DataRow = DT_AddCoMa.Rows.Find(TargetCompany)

            If drCompany Is Nothing Then Continue For
            Dim TargetLocation As String = GetCompanyLocation(drCompany)
            ' Both start at 0. The values written back are whatever
            ' GetGoogleMapsDistanceAndDuration leaves in them.
            Dim TargetDistance As Decimal = Nothing
            Dim TargetDuration As Decimal = Nothing
            Dim RouteResult As String = GetGoogleMapsDistanceAndDuration(ProjectLocation,
                                                                 TargetLocation, TargetDistance, TargetDuration, "")

            row("Distance") = TargetDistance
            row("RouteDuration") = TargetDuration
        Next

        gvItems.RefreshData()
        colDistance.Visible = True
        colRouteDuration.Visible = True

        gvItems.OptionsSelection.MultiSelect = True
        gvItems.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect

        gvItems.SortInfo.Clear()
        gvItems.SortInfo.Add(colRouteDuration, DevExpress.Data.ColumnSortOrder.Ascending)

        StopWaitForm()

    End Sub

    ''' <summary>
    ''' Maps routes from the project to the company of each selected group. Negative row handles are
    ''' group rows and are skipped, as are rows with no resolvable company.
    ''' </summary>
    Private Sub btnShowOnMap_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowOnMap.ItemClick
        StartWaitForm("Calculating Routes", "Loading...")
        Dim destinations As New List(Of String)
        Dim ProjectLocation As String = GetProjectLocation(TargetProject)
        Dim gvItems As DevExpress.XtraGrid.Views.Grid.GridView = dgvTakeoffTemplate

        For Each rowHandle As Integer In gvItems.GetSelectedRows()
            If rowHandle >= 0 Then
                Dim row As DataRow = gvItems.GetDataRow(rowHandle)
                If row IsNot Nothing Then
                    Dim NoteId As Integer = row("Id")
                    If row("Location") Is DBNull.Value Then Continue For
                    Dim TargetCompany As String = row("Location")
                    Dim drCompany As DataRow = DT_AddCoMa.Rows.Find(TargetCompany)

                    If drCompany Is Nothing Then Continue For
                    Dim TargetLocation As String = GetCompanyLocation(drCompany)
                    destinations.Add(TargetLocation)
                End If
            End If
        Next

        ShowRoutesFromPrimaryLocation(ProjectLocation, destinations, "driving", False)

        StopWaitForm()
    End Sub

    ''' <summary>
    ''' Writes the quantity from beiTakeoffQty into every selected row. Convert.ToDecimal turns a
    ''' Nothing edit value into 0, which clears those rows' quantities so Add to Project skips them.
    ''' </summary>
    Private Sub btnUpdateSelectedQty_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateSelectedQty.ItemClick
        Dim selectedRows As Integer() = dgvTakeoffTemplate.GetSelectedRows()
        If selectedRows.Length = 0 Then
            StopWaitForm()
            XtraMessageBox.Show("No rows selected, please select rows to import and try again.", "Pay Item Takeoff")
            Exit Sub
        End If

        For Each rowHandle As Integer In selectedRows
            ' Ensure the row handle is valid
            If rowHandle >= 0 Then
                Dim row As DataRow = dgvTakeoffTemplate.GetDataRow(rowHandle)

                If row IsNot Nothing Then
                    Dim newQty As Decimal = Convert.ToDecimal(beiTakeoffQty.EditValue)
                    row("TakeoffQuantity") = newQty
                End If
            End If
        Next

    End Sub
End Class
