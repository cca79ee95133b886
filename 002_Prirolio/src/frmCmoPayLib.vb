' Shows a pay item library in a DevExpress grid and lets the user edit it, delete rows, fill codes
' down, find and replace, and reassign trades, with changes saved through UpdatePayLibrary. On
' load it binds either the read-only dornenia table or the shared DT_CmoPayMa table, and only the
' latter gets update, delete and key handlers. It then attaches lookup editors, applies an
' optional trade filter and restores the grid layout. Other buttons open trade setup, history,
' Excel and PlanSwift imports, or create PlanSwift folders per trade. OK leaves the focused row's
' id in CmoPayLibId for the caller.
Imports System.ComponentModel
Imports DevExpress.DataProcessing.InMemoryDataProcessor
Imports DevExpress.Utils.Drawing.Helpers.NativeMethods
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraRichEdit.Commands
Imports MySqlConnector
Imports PlanSwift9
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.Utils.Extensions

Public Class frmCmoPayLib
    Dim lastRow As Integer
    Public FormType As String
    ''' <summary>
    ''' Load reads this once, so it must be set before the form is shown to pick the read-only
    ''' table.
    ''' </summary>
    Public dorneniaPayItems As Boolean = False
    Public dtPayItemWizard As New DataTable
    ''' <summary>
    ''' Holds the last non-null trade chosen in the grid, and the same value becomes the trade
    ''' column's default for new rows.
    ''' </summary>
    Public LastTrade As Integer
    ''' <summary>
    ''' Used as the layout key when the layout is restored on load and when it is saved on key
    ''' presses and on closing.
    ''' </summary>
    Dim GridLayoutId
    ''' <summary>
    ''' Filled by OK from the focused row so the caller can read the chosen pay item after the
    ''' dialog returns.
    ''' </summary>
    Public CmoPayLibId As Integer
    ''' <summary>
    ''' An empty string leaves the grid unfiltered. Any other value becomes the grid's active filter
    ''' during load.
    ''' </summary>
    Public TradeFilterString = ""
    Dim strLayoutDefault As Stream

    Private Sub frmCmoPayLib_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The wait form stays up for the whole load and is closed as its last step.
        StartWaitForm("Pay Items...", "Loading...")
        LoadMasterFormat()
        SetupDropDownTrades()
        ' In this mode the grid shows DT_cmopaylib_dornenia read-only, and the save handlers below
        ' are never attached, so nothing typed here is written back.
        If dorneniaPayItems Then
            grcPayLibrary.DataSource = DT_cmopaylib_dornenia
            dgvPayLibrary.OptionsBehavior.Editable = False
            dgvPayLibrary.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
            dgvPayLibrary.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
            dgvPayLibrary.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None
        Else

            ' The library is refreshed before DT_CmoPayMa is bound here, and the Refresh button
            ' repeats the call later.
            RefreshPayItemLibrary()
            grcPayLibrary.DataSource = clsEstLibCostModel.DT_CmoPayMa

            With dgvPayLibrary
                ' RowUpdated is also handled by dgvPayLibrary_RowUpdated through its Handles
                ' clause, so one committed edit runs both handlers.
                AddHandler .RowUpdated, AddressOf DropDowns.UpdatePayLibrary
                AddHandler .RowDeleted, AddressOf DropDowns.UpdatePayLibrary
                AddHandler .KeyDown, AddressOf devGridDeleteKey
            End With

            DevGridDefaults(dgvPayLibrary, False, True, True, True, False)
        End If

        ' The lookup editors are attached in both modes, so codes show as readable values even in
        ' the read-only view.
        colCmoPayLibUm.ColumnEdit = rilUm
        colCmoPayLibTdeId.ColumnEdit = rilTrades
        colPrjBidRes_Items_AddCoCn.ColumnEdit = rilAddCompany
        SetupCostAccLib()
        colCmoCosAccLibId.ColumnEdit = rilCostAccLib
        dgvPayLibrary.ExpandAllGroups()

        ' The filter is applied after the groups are expanded and before the saved layout is
        ' restored.
        If TradeFilterString = "" Then
        Else
            dgvPayLibrary.ActiveFilterString = TradeFilterString
        End If
        SystemGridLayout(dgvPayLibrary, GridLayoutId)

        ' Adding rows is turned off in both modes, after DevGridDefaults and the layout restore
        ' have run.
        dgvPayLibrary.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
        StopWaitForm()
    End Sub

    Private Sub btnDeletRows_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDeletRows.ItemClick
        Dim selectedRow As DataRow
        ' Deletions in editable mode raise RowDeleted, which is routed to
        ' DropDowns.UpdatePayLibrary to persist them.
        If XtraMessageBox.Show(Me, "Are you sure you want to Delete all the selected rows?", "Delete Selected Rows", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            dgvPayLibrary.DeleteSelectedRows()
        Else
            'No, do nothing
        End If


    End Sub

    Private Sub btnSyncPayItems_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSyncPayItems.ItemClick
        PayLibrarySync()

    End Sub

    ''' <summary>
    ''' Rows.Find looks up DT_CmoPayMa by its primary key. It returns True only when a row with that
    ''' key exists.
    ''' </summary>
    Private Function CheckPayLibrary(CmoPayId As Integer) As Boolean
        If IsNothing(clsEstLibCostModel.DT_CmoPayMa.Rows.Find(CmoPayId)) Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub PayLibrarySync()

    End Sub

    ''' <summary>
    ''' Returns the code, description and unit for one pay item code read from cmopayma.
    ''' </summary>
    Private Function CmoPayClInfo(CmoPayCl As String) As DataRow
        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter
        Dim sql As String
        ' Backslashes are doubled first and single quotes second, so A'B\C is sent as 'A''B\\C'.
        sql = "SELECT CmoPayCl,CmoPayDe, CmoPayUm FROM cmopayma WHERE CmoPayCl ='" &
            Replace(Replace(CmoPayCl, "\", "\\"), "'", "''") & "' "

        LoadDataSimple(dt, da, sql, "cmopayinfo")
        ' Only the first matching row is returned. When no row matches, Rows(0) throws instead of
        ' returning Nothing.
        CmoPayClInfo = dt.Rows(0)
    End Function

    Private Sub btnCmoPayHistory_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCmoPayHistory.ItemClick
        OpenPayItemHistory()
    End Sub

    Private Sub OfficeNavigationBar1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub dgvPayLibrary_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvPayLibrary.RowUpdated

        Dim view As GridView = CType(sender, GridView)
        ' A failed save is shown in a message box instead of propagating, and the edited row stays
        ' in the grid.
        Try
            UpdatePayLibrary()
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Could Not update Row: " & ex.Message, "Update Row", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub dgvPayLibrary_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvPayLibrary.InitNewRow
        Dim view As GridView = CType(sender, GridView)


    End Sub

    Private Sub btnAddToPlanswift_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddToPlanswift.ItemClick
        AddToPlanswift_TemplatePayItems(defTemplate, "Pay Item")

    End Sub
    ''' <summary>
    ''' With newItem True, a folder named after the trade description is created under the PriroLio
    ''' templates path. Otherwise the PriroLio Code is set on the passed item.
    ''' </summary>
    Public Sub NewPlanswiftFolder(dr As DataRow, psItem As PlanSwift9.IItem, ps As PlanSwift9.PlanSwift, Optional newItem As Boolean = True)
        Dim tradeCode, tradeDesc As String
        tradeCode = dr.Item("TdeCode")
        tradeDesc = dr.Item("TdeDesc")

        If newItem Then
            psItem = ps.NewItem(ps.Root.FullPath() + "\Storages\Local\Templates\PriroLio", "Folder", tradeDesc)
        End If

        psItem.SetPropertyFormula("PriroLio Code", tradeCode)
    End Sub

    Private Sub btnOK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOK.ItemClick
        With dgvPayLibrary
            ' The pending cell edit is committed first, so row updates fire and the id below is
            ' read from saved values.
            .PostEditor()
            .UpdateCurrentRow()
        End With
        CmoPayLibId = dgvPayLibrary.GetFocusedRowCellValue(colCmoPayLibId)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnBidResultReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnBidResultReport.ItemClick
        If dgvPayLibrary.IsNewItemRow(dgvPayLibrary.FocusedRowHandle) Then Return
        If dgvPayLibrary.IsFilterRow(dgvPayLibrary.FocusedRowHandle) Then Return

    End Sub

    Private Sub btnPlanswiftTest_ItemClick(sender As Object, e As ItemClickEventArgs)
        Dim dr As DataRow
        dr = dgvPayLibrary.GetFocusedDataRow
        ' Stops with a message when the pay item has no trade, because the folder is named from
        ' the trade row.
        If IsDBNull(dr.Item("CmoPayLibTdeId")) Then
            XtraMessageBox.Show("Pay Item has not Trade Assigned, please assign and try again.", "Setup Planswift Folders")
            Exit Sub
        End If
        Dim ps As New PlanSwift9.PlanSwift
        Dim drTrade As DataRow
        ' Finds the trade in dtTrades by its primary key, using the pay item's trade id.
        drTrade = dtTrades.Rows.Find(dr.Item("CmoPayLibTdeId"))
        CreatePlanswiftFolder(drTrade, ps)
    End Sub

    ''' <summary>
    ''' Unlike NewPlanswiftFolder, this checks for the folder first, so repeated calls for one trade
    ''' leave a single folder.
    ''' </summary>
    Public Sub CreatePlanswiftFolder(drTrade As DataRow, ps As PlanSwift)
        Dim tradeCode, tradeDesc As String
        tradeCode = drTrade.Item("TdeCode")
        tradeDesc = drTrade.Item("TdeDesc")

        Dim psItem As IItem
        ' The folder is looked up by trade description. An existing folder is left as is, and its
        ' PriroLio Code is not rewritten.
        psItem = ps.GetItem(ps.Root.FullPath() + "\Storages\Local\Templates\PriroLio\" + tradeDesc)
        If IsNothing(psItem) Then
            psItem = ps.NewItem(ps.Root.FullPath() + "\Storages\Local\Templates\PriroLio", "Folder", tradeDesc)
            psItem.SetPropertyFormula("PriroLio Code", tradeCode)
        Else
        End If


    End Sub

    Private Sub btnUpdateTrades_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpdateTrades.ItemClick

        ' Opens trade setup as a dialog. On OK, the focused trade's TdeId is written into the
        ' trade column of every selected pay item row and then saved.
        Using frmTrades = New frmTdeSetup
            frmTrades.Text = "Trade Setup"
            frmTrades.formType = "Dialog"
            frmTrades.Width = 900
            frmTrades.Height = 600
            frmTrades.ShowDialog()
            If frmTrades.DialogResult = DialogResult.OK Then
                Dim dr As DataRow
                dr = frmTrades.tlsTrades.GetFocusedDataRow
                Dim tradeId As Integer = dr.Item("TdeId")
                UpdateSelectedRows(dgvPayLibrary, colCmoPayLibTdeId.FieldName, tradeId, False, True)
                UpdatePayLibrary()
            Else
                ' On cancel, the selected rows keep their trades and nothing is saved.
                Exit Sub
            End If
        End Using


    End Sub


    Private Sub GetPlanswiftItems()
        StartWaitForm("Prirolio", "Loading...")
        Dim planswiftForm As New diaTakeoffImport
        planswiftForm.ImportFrom = "Planswift"
        planswiftForm.mainForm = mainForm
        planswiftForm.TemplateImport = True 'this is just used for opening the form and getting the template items only. 
        planswiftForm.importType = "GetTemplateItems"
        planswiftForm.Height = 800
        planswiftForm.Width = 1000
        planswiftForm.WindowState = FormWindowState.Maximized

        ' The wait form is closed before the modal import dialog opens, so it does not stay over
        ' the dialog.
        StopWaitForm()
        planswiftForm.ShowDialog()
        StopWaitForm()
    End Sub

    Private Sub dgvPayLibrary_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvPayLibrary.CellValueChanged
        Dim view As GridView = CType(sender, GridView)

        Select Case e.Column.FieldName
            Case colCmoPayLibTdeId.FieldName
                If IsDBNull(e.Value) Then Exit Sub
                LastTrade = e.Value
                ' Setting the DataColumn default means rows added afterwards start with this
                ' trade. For example, choosing trade 7 makes the next new row's trade 7. Clearing
                ' the cell to null keeps the previous default.
                clsEstLibCostModel.DT_CmoPayMa.Columns(colCmoPayLibTdeId.FieldName).DefaultValue = LastTrade
        End Select


    End Sub

    Private Sub dgvPayLibrary_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles dgvPayLibrary.ValidateRow
        Dim view As GridView = CType(sender, GridView)

        If view.IsNewItemRow(e.RowHandle) Then

        End If

    End Sub


    Private Sub btnFindReplace_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFindReplace.ItemClick
        dgvFindReplace(dgvPayLibrary)
    End Sub



    Private Sub dgvPayLibrary_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvPayLibrary.PopupMenuShowing
        ' Column header menus are left alone. Every other grid menu type opens popPayItemLib at
        ' the mouse position.
        If e.MenuType = GridMenuType.Column Then Exit Sub


        popPayItemLib.ShowPopup(MousePosition)
    End Sub

    Private Sub dgvBidResults_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvBidResults.PopupMenuShowing
        If e.MenuType = GridMenuType.Column Then
            Exit Sub
        Else


        End If

    End Sub

    Private Sub frmCmoPayLib_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Each key event that reaches the form saves the current grid layout.
        SaveGridLayout(dgvPayLibrary, GridLayoutId, True)

    End Sub

    Private Sub frmCmoPayLib_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Wizard mode closes without saving the layout. Every other FormType saves it.
        Select Case FormType
            Case "Wizard"
            Case Else

                SaveGridLayout(dgvPayLibrary, GridLayoutId, True)
        End Select

    End Sub

    Private Sub btnFillDown_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFillDown.ItemClick
        With dgvPayLibrary
            ' The code column is filled down first, and the changed rows are saved by the
            ' following UpdatePayLibrary call.
            dgvFillDownAndCount(dgvPayLibrary, colCmoPayLibCode.FieldName)
        End With
        UpdatePayLibrary()
    End Sub


    Private Sub dgvPayLibrary_GotFocus(sender As Object, e As EventArgs) Handles dgvPayLibrary.GotFocus
        ' Records this view in ActiveGridView when the grid gains focus.
        ActiveGridView = CType(sender, GridView)
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefresh.ItemClick
        RefreshPayItemLibrary()
    End Sub

    Private Sub btnGetTemplateItems_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGetTemplateItems.ItemClick
        ImportTemplatePlanswift()
    End Sub

    Private Sub btnImportExcel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportExcel.ItemClick
        ExcelImportPayItemLibrary()
    End Sub

    Private Sub dgvPayLibrary_MasterRowExpanded(sender As Object, e As CustomMasterRowEventArgs) Handles dgvPayLibrary.MasterRowExpanded

    End Sub
End Class
