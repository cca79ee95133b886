' Loads change-order rows from the corma table into a DevExpress grid, filtered by project, status
' and change-order patterns, and writes edits back through the same adapter. The constructor runs
' the query and fills dtChangeOrders. The Load event then binds the grid, sets column defaults and
' lookup editors, wires the save handlers and builds a read-only status editor. gridType picks the
' behaviour: mode 1 opens a change order on double-click, while mode 2 reads the first loaded row.
' Editing markup, fee or price recomputes the other two from the row's total cost and hands the
' markup to clsCostModel before it recalculates.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex

Public Class xucWorkOrderInfo

    Public prjMaster As ClsPrjCmo
    Public prjUser As frmPrjUser
    Public woMaster As xucWorkOrders
    Public clsCostModel As ClsPrjCmo
    Public gridType As Integer = 2
    Public dsChangeOrders As New DataSet
    Public dtChangeOrders As New DataTable
    Public taChangeOrders As New MySqlDataAdapter
    Public costModelType As Integer = 1
    Public WoId
    Public prjNu As Integer
    Public filePathWO As String
    Public dr_woInfo As DataRow
    Public sqlCorMa As String

    Private dtWoAsset As New DataTable
    Private TaWoAsset As New MySqlDataAdapter
    Private sqlWoAsset As String = "SELECT * FROM "

    Private _readOnlyStatusEdit As RepositoryItem
    Private _paidStatusId As Integer = -1

    ''' <summary>
    ''' The three strings are bound to LIKE parameters, so they may carry SQL wildcards, and a row
    ''' must match all three to load. taChangeOrders keeps the command it was filled with, so
    ''' UpdateWorkOrders can later write back through it. gridType must be set here because
    ''' LoadPrjWorkOrders branches on it during Load.
    ''' </summary>
    Sub New(newGridType As Integer, changeorder As String, project As String, status As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        gridType = newGridType
        WoId = WoId
        sqlCorMa = "SELECT * FROM corma WHERE PrjMaId LIKE @Project AND CorMaStId LIKE @Status AND CorMaId LIKE @ChangeOrder"
        Using con = New MySqlConnection(csPrirolio)
            Call con.Open()
            Dim cmd = New MySqlCommand(sqlCorMa, con)
            cmd.Parameters.AddWithValue("@Project", project)
            cmd.Parameters.AddWithValue("@ChangeOrder", changeorder)
            cmd.Parameters.AddWithValue("@Status", status)
            LoadDataTableCmd(taChangeOrders, cmd, dtChangeOrders, True)
        End Using


    End Sub

    ''' <summary>
    ''' Runs from Load and relies on dtChangeOrders already being filled by the constructor.
    ''' </summary>
    Private Sub LoadPrjWorkOrders()
        ActiveGridView = dgvWorkOrders

        Select Case gridType
            Case 1
                dgvWorkOrders.OptionsView.NewItemRowPosition = NewItemRowPosition.Top
                grcWorkOrders.UseEmbeddedNavigator = True
                ' Picks saved layouts whose grid name equals the view caption and that are either
                ' global or created by curUser. Single quotes in the caption are doubled so they
                ' stay inside the SQL literal.
                Dim sql As String = "SELECT * FROM vwgrids WHERE AlvariaGridName='" _
                                    & ActiveGridView.ViewCaption.Replace("'", "''") & "' AND " _
                                    & "(alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" _
                                    & curUser & ") ORDER BY alvaria_grid_Desc"
                SetupGridLayouts(dtWoLayouts, rilWoLayouts, sql, taWoLayouts)

            Case 2
                ' Mode 2 needs at least one loaded row, because Rows(0) throws on an empty result.
                dr_woInfo = dtChangeOrders.Rows(0)
                Dim prjId As Integer = dr_woInfo("PrjMaId")
                ' The caption is set before the layout query is built, since that query matches on
                ' the caption.
                dgvWorkOrders.ViewCaption = "Work Order Info"

                Dim sql As String = "SELECT * FROM vwgrids WHERE AlvariaGridName='" _
                                    & ActiveGridView.ViewCaption.Replace("'", "''") & "' AND " _
                                    & "(alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" _
                                    & curUser & ") ORDER BY alvaria_grid_Desc"
                SetupGridLayouts(dtWoInfoLayouts, rilWoInfoLayouts, sql, taWoInfoLayouts)

        End Select


        grcWorkOrders.DataSource = dtChangeOrders

        DefALVARIAValues(dtChangeOrders)
        ' These defaults fill rows added through the grid: creator curUser, the current time
        ' formatted for MySQL, status 10, type 1 and the markup from defMarkup.
        With dtChangeOrders
            .Columns("CorMaBy").DefaultValue = curUser
            .Columns("CorMaDaIni").DefaultValue = DateTimeMySqlFormat(Now())
            .Columns("CorMaDur").DefaultValue = 0
            .Columns("CorMaStId").DefaultValue = 10
            .Columns("CorMaDaRev").DefaultValue =
                DateTimeMySqlFormat(Now())
            .Columns("PrjMaTarget").DefaultValue = defMarkup
            .Columns("CorMaSchStartDate").DefaultValue =
                DateTimeMySqlFormat(Now())
            .Columns("CorMaSchEndDate").DefaultValue =
                DateTimeMySqlFormat(Now())
            .Columns("CorMaReqStartDate").DefaultValue =
                DateTimeMySqlFormat(Now())
            .Columns("CorMaReqCompDate").DefaultValue =
                DateTimeMySqlFormat(Now())
            .Columns("CorMaTyId").DefaultValue = 1

        End With

        DefaultValuesWorkOrderPrjCosts(dtChangeOrders)

        ' RowUpdated and RowDeleted both push the whole table through the adapter, so every
        ' committed grid edit is saved at once.
        With dgvWorkOrders
            AddHandler .RowUpdated,
                Sub() UpdateWorkOrders()
            AddHandler .RowDeleted,
               Sub() UpdateWorkOrders()
            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With

        colCorMaTyId.ColumnEdit = rilwoType
        colCorMaStId.ColumnEdit = rilCorSt
        colCorMaBy.ColumnEdit = rilEmployees

        colAlvariaCrBy.ColumnEdit = rilEmployees

        colAlvariaMoBy.ColumnEdit = rilEmployees
        colCorMaReqBy.ColumnEdit = rilAddFnLnCo
        colCorMaTo.ColumnEdit = rilAddFnLnCo

        ' Runs before rilAssets is attached to the asset description column.
        SetupDropDownAssets()

        colasset_ma_Desc.ColumnEdit = rilAssets

        dgvWorkOrders.OptionsView.NewItemRowPosition = NewItemRowPosition.None


        ' Runs last, after colCorMaStId has received rilCorSt, so the read-only copy clones that
        ' lookup rather than a blank editor.
        ConfigureStatusEditor()

    End Sub

    ''' <summary>
    ''' Sends every pending insert, change and delete in dtChangeOrders to the database through
    ''' taChangeOrders.
    ''' </summary>
    Sub UpdateWorkOrders()
        UpdateDatatable(dtChangeOrders, taChangeOrders, "")
    End Sub

    Private Sub xucWorkOrderInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadPrjWorkOrders()

    End Sub

    Private Sub dgvWorkOrders_RowClick(sender As Object, e As RowClickEventArgs) Handles dgvWorkOrders.RowClick

        Select Case gridType

            Case 1
                ' Only a double-click on a data row opens a change order. The hit test uses the
                ' cursor position, so clicks on group rows are ignored.
                If e.Clicks = 2 Then
                    Dim hi = dgvWorkOrders.CalcHitInfo(grcWorkOrders.PointToClient(Cursor.Position))
                    If hi.InGroupRow Then
                    Else
                        Dim dr = dgvWorkOrders.GetFocusedDataRow()
                        Dim pmId As Integer = dr("PrjMaId")
                        OpenChangeOrder(pmId, dr, False)
                    End If
                End If

            Case 2
        End Select

    End Sub

    ''' <summary>
    ''' Keeps markup, fee and price consistent with the row's total cost. It reads the focused row,
    ''' so the edit must belong to that row.
    ''' </summary>
    Private Sub dgvWorkOrders_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvWorkOrders.CellValueChanged
        Dim view = CType(sender, GridView)
        Dim dr As DataRow = view.GetFocusedDataRow
        If IsNothing(dr) Then Exit Sub
        Dim coId As Integer = dr("CorMaId")
        Select Case e.Column.Name
            Case colCorMaStId.Name
                ' Status value 30 also stamps CorMaDaApp with the current time before the status
                ' update runs.
                If e.Value = 30 Then

                    dr("CorMaDaApp") = DateTimeMySqlFormat(Now())
                End If
                ALVARIAValues(dr, False)
                WorkOrderStatusUpdate(e.Value, dr)
                view.UpdateCurrentRow()

            ' Markup is entered as a percent. For example, 20 on a cost of 1000 gives markup 0.2,
            ' fee 200 and price 1200. The results are stored as n4-formatted text.
            Case colPrjMaTarget.Name
                Dim newMarkup As Decimal = e.Value / 100
                Dim newFee As Decimal = newMarkup * view.GetRowCellValue(view.FocusedRowHandle, colPrjMaTotCost)
                Dim newPrice As Decimal = newFee + view.GetRowCellValue(view.FocusedRowHandle, colPrjMaTotCost)
                clsCostModel.targetMarkup = newMarkup
                dr("PrjMaTargetFee") = newFee.ToString("n4")
                dr("PrjMaTargetPrice") = newPrice.ToString("n4")
                view.UpdateCurrentRow()
                clsCostModel.CalcPrjMaster(False, "", False)

            Case colPrjMaTargetFee.Name
                ' A zero cost would divide by zero, so a message is shown and nothing changes.
                If view.GetRowCellValue(view.FocusedRowHandle, colPrjMaTotCost) = 0 Then
                    XtraMessageBox.Show("Work Order has not cost, can not calculate Markup.",
                                        colPrjMaTargetFee.Caption)
                Else
                    ' For example, a fee of 150 on a cost of 1000 gives 15 percent stored in
                    ' PrjMaTarget, 0.15 passed to clsCostModel and a price of 1150.
                    Dim newMarkup As Decimal = e.Value / view.GetRowCellValue(view.FocusedRowHandle, colPrjMaTotCost) * 100
                    clsCostModel.targetMarkup = newMarkup / 100
                    Dim newPrice As Decimal = e.Value + view.GetRowCellValue(view.FocusedRowHandle, colPrjMaTotCost)
                    dr("PrjMaTarget") = newMarkup.ToString("n4")
                    dr("PrjMaTargetPrice") = newPrice.ToString("n4")
                    view.UpdateCurrentRow()
                    clsCostModel.CalcPrjMaster(False, "", False)
                End If
            Case colPrjMaTargetPrice.Name
                If view.GetRowCellValue(view.FocusedRowHandle, colPrjMaTotCost) = 0 Then
                    XtraMessageBox.Show("Project has not cost, can not calculate Markup.",
                                        colPrjMaTargetFee.Caption)
                Else
                    ' For example, a price of 1250 on a cost of 1000 gives markup 0.25, a fee of
                    ' 250 and 25 stored as the percent.
                    Dim newMarkup As Decimal = (e.Value - view.GetRowCellValue(view.FocusedRowHandle, colPrjMaTotCost)) _
                                               / view.GetRowCellValue(view.FocusedRowHandle, colPrjMaTotCost)
                    clsCostModel.targetMarkup = newMarkup
                    Dim newFee As Decimal = e.Value - view.GetRowCellValue(view.FocusedRowHandle, colPrjMaTotCost)
                    dr("PrjMaTarget") = (newMarkup * 100).ToString("n4")
                    dr("PrjMaTargetFee") = newFee.ToString("n4")
                    view.UpdateCurrentRow()
                    clsCostModel.CalcPrjMaster(False, "", False)
                End If


        End Select

    End Sub

    Private Sub grcWorkOrders_Click(sender As Object, e As EventArgs) Handles grcWorkOrders.Click

    End Sub

    Private Sub dgvWorkOrders_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvWorkOrders.RowDeleted
        UpdateWorkOrders()
    End Sub

    ''' <summary>
    ''' Row menus are suppressed. Every other grid menu shows woMaster's popWorkOrder, so woMaster
    ''' must be assigned before the user right-clicks.
    ''' </summary>
    Private Sub dgvWorkOrders_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvWorkOrders.PopupMenuShowing
        If e.MenuType = GridMenuType.Row Then
            Exit Sub
        End If
        woMaster.popWorkOrder.ShowPopup(MousePosition)
    End Sub

    Private Sub dgvWorkOrders_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles dgvWorkOrders.SelectionChanged

    End Sub

    ''' <summary>
    ''' Tracks the focused record in dr_woInfo and WoId. The auto-filter row is skipped because it
    ''' is not a data record.
    ''' </summary>
    Private Sub dgvWorkOrders_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles dgvWorkOrders.FocusedRowChanged
        Dim view = CType(sender, GridView)
        If view.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        dr_woInfo = view.GetFocusedDataRow
        If IsNothing(dr_woInfo) Then
            Exit Sub
        End If
        WoId = dr_woInfo("CorMaId")
    End Sub

    Private Sub dgvWorkOrders_Layout(sender As Object, e As EventArgs) Handles dgvWorkOrders.Layout
        ' Reapplied on every layout change, so the new-item row stays hidden even after a saved
        ' layout is restored.
        dgvWorkOrders.OptionsView.NewItemRowPosition = NewItemRowPosition.None
    End Sub

    Private Sub ConfigureStatusEditor()

        ' A value of -1 means no paid status was found, and CustomRowCellEdit then leaves every
        ' status cell editable.
        _paidStatusId = GetPaidStatusId()

        Dim baseEdit = colCorMaStId.ColumnEdit

        If baseEdit IsNot Nothing Then
            ' Creating the same editor type and copying it with Assign keeps the lookup's look and
            ' data source. Only ReadOnly and AllowFocused then differ.
            _readOnlyStatusEdit = CType(Activator.CreateInstance(baseEdit.GetType()), RepositoryItem)
            _readOnlyStatusEdit.Assign(baseEdit)
        Else
            _readOnlyStatusEdit = New RepositoryItemTextEdit()
        End If

        _readOnlyStatusEdit.ReadOnly = True
        _readOnlyStatusEdit.AllowFocused = False

        ' The copy is registered with the grid control so that it can be handed out per cell.
        dgvWorkOrders.GridControl.RepositoryItems.Add(_readOnlyStatusEdit)

    End Sub

    ''' <summary>
    ''' Swaps in the read-only status editor cell by cell, only on rows whose status equals the paid
    ''' status. All other rows keep the normal editor.
    ''' </summary>
    Private Sub dgvWorkOrders_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles dgvWorkOrders.CustomRowCellEdit

        If e.Column IsNot colCorMaStId Then Exit Sub
        If _paidStatusId = -1 Then Exit Sub

        Dim view = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim status = view.GetRowCellValue(e.RowHandle, colCorMaStId)

        If status Is Nothing OrElse Convert.IsDBNull(status) Then Exit Sub

        Dim statusId As Integer
        ' Going through a string lets numeric or text status values compare alike. Null, DBNull
        ' and non-numeric values leave the cell unchanged.
        If Not Integer.TryParse(Convert.ToString(status), statusId) Then Exit Sub

        If statusId = _paidStatusId Then
            e.RepositoryItem = _readOnlyStatusEdit
        End If

    End Sub

End Class
