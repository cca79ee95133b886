' Shows the trade list as a DevExpress tree bound to dtTrades, where each row hangs under the row
' whose TdeId matches its TradeParent, and writes edits back through UpdateTrades. The caller sets
' formType and FindFilter before showing the form; Load reads them to pick the dialog toolbar, row
' multi-select and an initial find filter. Edits are saved whenever focus moves to another node
' and when the dialog OK button is used. btnUpdateParent opens a second copy of this form in
' "Dialog" mode as a picker and gives the selected nodes the picked TdeId as their parent. Other
' buttons open the MasterFormat import and a Sage form that needs a chosen connection.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports CaltaBex.modPrirolio
Public Class frmTdeSetup
    ''' <summary>
    ''' Set by the caller before showing; Load applies it as the tree's find filter, and the
    ''' MasterFormat import copies the current find text into it.
    ''' </summary>
    Public FindFilter As String = ""
    ''' <summary>
    ''' Load reads "Dialog" and "Import" to show pgrDialog, with "Import" also turning on row
    ''' multi-select; any other value leaves the default layout.
    ''' </summary>
    Public formType As String = "None"

    Private GridLayoutId
    Dim dtSelect As DataTable
    Private Sub frmTdeSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only admin users get pgrSage made visible; for others it keeps its designer state.
        If UserAdmin = False Then
        Else
            pgrSage.Visible = True
        End If
        'Fills dt and R/I
        SetupDropDownTrades()

        tlcTdeParent.ColumnEdit = rilTrades

        ' Rows with TradeParent 0 are top-level, so TdeId 5 with TradeParent 0 is a root and TdeId
        ' 12 with TradeParent 5 sits under it.
        With tlsTrades
            .DataSource = dtTrades
            .KeyFieldName = "TdeId"
            .ParentFieldName = "TradeParent"
            .RootValue = 0
        End With
        Select Case formType
            Case Is = "Dialog"
                pgrDialog.Visible = True
            Case Is = "Import"
                pgrDialog.Visible = True
                ' Row multi-select lets several nodes be selected at once, which btnUpdateParent
                ' reads through tlsTrades.Selection.
                tlsTrades.OptionsSelection.MultiSelectMode = DevExpress.XtraTreeList.TreeListMultiSelectMode.RowSelect
        End Select
        ' Both filters are cleared first, so an empty FindFilter leaves the whole tree showing.
        tlsTrades.ClearFindFilter()
        tlsTrades.ActiveFilter.Clear()
        If FindFilter = "" Then
        Else
            tlsTrades.ApplyFindFilter(FindFilter)

        End If

    End Sub
    Private Sub btnOK_Click_1(sender As Object, e As EventArgs) Handles btnOK.Click

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click_1(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub dgvTdeRes_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim dataRow As System.Data.DataRow = View.GetFocusedDataRow()
        If View.IsNewItemRow(View.FocusedRowHandle) Then
            ' Only the new-item row gets an id, taken from GetMaxValue on the trade table's TdeId
            ' column; existing rows keep theirs.
            dataRow("TdeId") = MySqlConnections.GetMaxValue("trade", "TdeId", 10000)
        Else

        End If
    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        tlsTrades.DeleteSelectedNodes()
    End Sub

    Private Sub dgvTdeRes_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs)
        ' Column header menus keep the grid's own menu; any other area shows popTrades at the
        ' cursor.
        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Column Then

        Else 'this control is CONFIG code for the popup menu preventing the blank one.
            popTrades.ShowPopup(MousePosition)
        End If
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        FillDatatable(dtTrades, taTrades, True)
    End Sub

    Private Sub grcTrades_Load(sender As Object, e As EventArgs)
        If formType = "Dialog" Then
            Dim gridControl = TryCast(sender, DevExpress.XtraGrid.GridControl)
            Dim gridView = TryCast(gridControl.MainView, DevExpress.XtraGrid.Views.Grid.GridView)

            If gridView IsNot Nothing Then
                ' BeginInvoke defers ShowFindPanel until the grid has finished loading and the
                ' queued call runs.
                gridControl.BeginInvoke(CType(AddressOf gridView.ShowFindPanel, Action))

            End If
        End If

    End Sub

    Private Sub frmTdeSetup_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Select Case formType
            Case Is = "Import"
        End Select
    End Sub

    Private Sub btnImportSage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportSage.ItemClick
        Dim FormName As String = e.Item.Caption
        ' The item caption serves as the form name, so a form already open under that caption is
        ' not opened again.
        If CheckForForm(FormName) = True Then
            Exit Sub
        End If

        Dim f As New frmSagePhase
        Dim frmDC As New frmDataConnections
        ' Cancelling the connection picker disposes both forms and opens nothing.
        If frmDC.ShowDialog() = DialogResult.Cancel Then
            frmDC.Dispose()
            f.Dispose()
            Exit Sub
        End If
        ' The connection string is read from the picker's focused row before the picker is
        ' disposed.
        Dim Connstring = frmDC.dgvDataConn.GetFocusedRowCellValue(frmDC.dgvDataConn.Columns("ConnectionString"))
        frmDC.Dispose()
        f.dcSage = New SqlConnection(CStr(Connstring))

        OpenForm(f, e.Item.Caption)
    End Sub

    Private Sub btnDiaOK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiaOK.ItemClick
        ' Validate and closing and posting the active editor move a half-typed cell value into its
        ' row before UpdateTrades saves it.
        Validate()
        If tlsTrades.ActiveEditor IsNot Nothing Then
            tlsTrades.CloseEditor()
            tlsTrades.PostEditor()
        End If
        UpdateTrades()
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnDiaCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiaCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnImportMasterFormat_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportMasterFormat.ItemClick
        ' The current find text is passed on so the MasterFormat form opens with the same filter.
        FindFilter = tlsTrades.FindFilterText
        Using frmImport As New frmMasterFormat
            With frmImport
                .FindFilter = FindFilter
                .pgrMasterFormat.Visible = True

                frmImport.ShowDialog()
                Dim drMaster As DataRow
                If frmImport.DialogResult = DialogResult.OK Then
                    drMaster = .tlsMasterFormat.GetFocusedDataRow

                    ImportTradeFromMasterFormat(drMaster, 0)

                    ' After the import the tree is filtered by the text last used in the
                    ' MasterFormat form.
                    tlsTrades.ApplyFindFilter(.tlsMasterFormat.FindFilterText)
                End If

            End With
        End Using
    End Sub

    Private Sub btnUpdateParent_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateParent.ItemClick
        'This uses the code above to get the row to set to the parent
        Dim frmImport As New frmTdeSetup
        frmImport.Text = "Trade Setup"
        frmImport.formType = "Dialog"
        frmImport.Width = 900
        frmImport.Height = 600
        frmImport.ShowDialog()

        Dim drImport As DataRow
        Dim ParentTrade As Integer
        ' Cancel leaves every selected node unchanged.
        If frmImport.DialogResult = DialogResult.Cancel Then
        Else

            StartWaitForm("Updating Parent Trades...", "Loading...")

            drImport = frmImport.tlsTrades.GetFocusedDataRow
            ParentTrade = drImport("TdeId")
            Dim NodeList As List(Of DevExpress.XtraTreeList.Nodes.TreeListNode) = tlsTrades.Selection.ToList


            ' Redrawing waits until EndUpdate, which runs once the loop and save are done.
            tlsTrades.BeginUpdate()
            For Each Node In NodeList
                ' A selected node whose TdeId equals the chosen parent is skipped, so no trade
                ' becomes its own parent.
                If Node("TdeId") = ParentTrade Then
                Else
                    Dim drTrades As DataRow
                    drTrades = tlsTrades.GetDataRow(Node.Id)
                    drTrades("TradeParent") = ParentTrade
                End If

            Next
            ' If the save fails, the wait form is stopped before the message shows, and EndUpdate
            ' still runs afterwards.
            Try
                UpdateTrades()
            Catch ex As Exception
                StopWaitForm()
                MessageBox.Show(ex.Message)
            End Try

            tlsTrades.EndUpdate()
            StopWaitForm()
        End If

        ' The picker is disposed only after its focused row has been read.
        frmImport.Dispose()
    End Sub


    Private Sub tlsTrades_CellValueChanged(sender As Object, e As DevExpress.XtraTreeList.CellValueChangedEventArgs) Handles tlsTrades.CellValueChanged
    End Sub

    Private Sub tlsTrades_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles tlsTrades.FocusedNodeChanged
        ' Posting the editor and then saving on every focus change writes each row's edits as soon
        ' as the user leaves it.
        tlsTrades.PostEditor()
        UpdateTrades()

    End Sub
End Class
