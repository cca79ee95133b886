' Shows pay item history in a DevExpress grid and lets the user refill it by project, default
' estimate, client or search text, then edit or reassign the selected rows. Every fill handler
' sets the shared fillType and prjNu, then calls FillPayItemHistory. fillType also decides whether
' the project column is shown. Grid edits go into dtPayItemHist and are written back through
' UpdatePayItemHistory. Unassigning from the cost database instead writes straight to the cmopayma
' table and then reloads through FillPayItemsFromSearchQuery. The grid layout captured at load can
' be restored on demand, and the user's layout is saved on close under GridLayoutId.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex

Partial Public Class frmPayHist
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim clientCode As String = ""
    ''' <summary>
    ''' Receives the CmoPayId of the row whose bid results were last filled by btnFillBidResults.
    ''' </summary>
    Dim parBidResItems_CmoPayId As New MySqlParameter
#Region "Form Load"
    ''' <summary>
    ''' fillType and prjNu are stored here, before Load runs, because the Load handler's
    ''' column-visibility switch reads fillType. A value of 1 puts the project column first, and 2
    ''' hides it.
    ''' </summary>
    Public Sub New(ByVal NewFillType As Integer, ProjectId As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        fillType = NewFillType
        prjNu = ProjectId
    End Sub
    ''' <summary>
    ''' Order matters here. The table is filled before it is bound, and the column editors are
    ''' assigned before the default layout is captured. That capture happens before SystemGridLayout
    ''' applies the saved layout, so Reset Layout returns to the designer layout with its editors in
    ''' place.
    ''' </summary>
    Private Sub frmPayHist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
#Region "Setup and Fill Datatables"
        Call SetupDropDownTrades()
        Call LoadPayItemHistory()
        grcPayItemHist.DataSource = dtPayItemHist
#End Region
#Region "Dialog Setup"
        Select Case diaType
            Case Is = "Copy" 'Setup for the form to appear as a dialog
                dgvPayItemHist.OptionsSelection.MultiSelect = False
                pgrDialog.Visible = True
            Case "Historical" 'Setup for the form to appear as a dialog

            Case Else 'Default Case

        End Select
#End Region
        ' After any sort, focus returns to row handle 0, the first row in the new order.
        AddHandler dgvPayItemHist.EndSorting, AddressOf SortGoToTop
        Call SetupPrjDropDown()
        colTdeId_Pay.ColumnEdit = rilTrades
        colCmoPayCostSource.ColumnEdit = rilCostSource

#Region "Grid Layout Save"
        ' The designer layout is kept in memory as the target for btnResetLayout.
        strLayoutDefaultPayItems = New IO.MemoryStream
        Me.dgvPayItemHist.SaveLayoutToStream(strLayoutDefaultPayItems)
        ' SaveLayoutToStream leaves the position at the end of the stream. Rewinding lets the
        ' first reset read the layout from the start.
        strLayoutDefaultPayItems.Seek(0, System.IO.SeekOrigin.Begin)

        Call SystemGridLayout(dgvPayItemHist, GridLayoutId)
#End Region
#Region "Show Project Available ONLY during Project PayItem Filter"
        ' Any other fillType, such as 3 for client fills, leaves the project column as the
        ' designer or the saved layout set it.
        Select Case fillType
            Case 1
                colPrjMaId.Visible = True
                colPrjMaId.VisibleIndex = 0
            Case 2
                colPrjMaId.Visible = False
        End Select
#End Region
#Region "Grid Options and Stop Wait Form"
        ' The grid is read-only. Changes are made only through the ribbon actions, which write to
        ' the selected rows in code.
        With dgvPayItemHist
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.ShowFooter = True
            .OptionsBehavior.Editable = False
            .OptionsFind.AlwaysVisible = True
        End With
        StopWaitForm()
#End Region
    End Sub
    Private Sub SortGoToTop(sender As Object, e As EventArgs)
        Dim view As GridView = CType(sender, GridView)

        view.FocusedRowHandle = 0
    End Sub

#End Region
    Private Sub btnMap_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Opens the map link stored in the focused row's PrjMaLocGoogle field. A DBNull link gives a
    ''' warning instead. Any exception from WebsiteLink is caught and shown as a browser warning.
    ''' </summary>
    Private Sub PrjMapLink()
#Region "Select Map Link and Open With Web browser."
        Dim view As GridView = CType(grcPayItemHist.FocusedView, GridView)
        Dim dr As DataRow = view.GetFocusedDataRow
        If IsDBNull(dr.Item("PrjMaLocGoogle")) Then
            XtraMessageBox.Show("No Map Link has been entered, add Link to Project and try again.", "Map Link", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim Link As String = dr.Item("PrjMaLocGoogle")
            Try
                WebsiteLink(Link)
            Catch ex As Exception
                XtraMessageBox.Show("Browser Error, please check map link and try again.", "Map Link", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End If
#End Region
    End Sub
    ''' <summary>
    ''' Setting DialogResult on a form shown modally closes it with OK. btnOk1 sets the same result
    ''' again after calling this.
    ''' </summary>
    Private Sub CopyPayItem()
        Me.DialogResult = DialogResult.OK
    End Sub

#Region "btnFillSelected"
    Private Sub btnFillSelected_Click(sender As Object, e As EventArgs)
    End Sub
#End Region

    ''' <summary>
    ''' Exits when no data row is focused, for example on a group row or in an empty grid. Otherwise
    ''' it loads bid results for the row's CmoPayId into dt_bidres_items and expands the master row
    ''' so the detail rows are visible.
    ''' </summary>
    Private Sub btnFillBidResults_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFillBidResults.ItemClick
#Region "Fill Bid Results"
        Dim view As GridView = CType(grcPayItemHist.FocusedView, GridView)
        Dim dr As DataRow = view.GetFocusedDataRow
        If dr Is Nothing Then Exit Sub
        Dim PayId As Integer = dr.Item("CmoPayId")
        Me.parBidResItems_CmoPayId.Value = PayId

        Call FillBidResults(PayId, dt_bidres_items, ta_bidres_items, True)
        view.ExpandMasterRow(view.FocusedRowHandle)
#End Region
    End Sub

    Private Sub btnPayItemShowAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayItemShowAll.ItemClick
#Region "Show All Button"
        ' Show All uses project 0 and the pattern "%". That is the same match-everything filter
        ' FillPayItemsFromSearchQuery builds for an empty search box.
        colPrjMaId.Visible = True ''PrjMaId is the Project Name Column
        colPrjMaId.VisibleIndex = 0
        fillType = 1
        Call FillPayItemHistory(fillType, 0, "%")
#End Region
    End Sub
    Private Sub btnPrjMapLink_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        PrjMapLink()
    End Sub
    Private Sub dgvPayItemHist_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvPayItemHist.RowUpdated
    End Sub

    ''' <summary>
    ''' Pushes pending row changes in dtPayItemHist through taPayItemHist. The bulk assign handlers
    ''' call this after changing rows in memory.
    ''' </summary>
    Public Sub UpdatePayItemHistory()
        Call UpdateDatatable(dtPayItemHist, taPayItemHist, "")
    End Sub
    Private Sub btnClearBidResults_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClearBidResults.ItemClick

        ' Only the bid result detail rows are cleared. The pay item rows stay loaded.
        dt_bidres_items.Clear()
    End Sub


    ''' <summary>
    ''' Opens the work task group picker. Cancel, or closing with no focused group row, exits before
    ''' the wait form starts.
    ''' </summary>
    Private Sub btnAssignPayLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssignPayLibrary.ItemClick

        Dim dia As New frmWorkTaskGroup
        dia.pgrDialog.Visible = True
        dia.ShowDialog()
        If dia.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        If dia.dgvWorkTaskGroup.FocusedRowHandle < 0 Then Exit Sub

        Call StartWaitForm("Assigning Items", "Loading...")

        Dim lib_Id As Integer = dia.dgvWorkTaskGroup.GetFocusedRowCellValue("Id")
        Dim tde_Id As Integer = dia.dgvWorkTaskGroup.GetFocusedRowCellValue("TradeId")

        ' DataRows are collected before any values change. Changing a value can re-sort or
        ' refilter the grid and shift row handles, while DataRow references stay fixed. Negative
        ' handles, which are group rows, are skipped.
        With dgvPayItemHist
            Dim rowhandles As ArrayList = New ArrayList
            Dim arr() As Integer = .GetSelectedRows
            Dim i As Integer
            For i = 0 To arr.Length - 1
                If arr(i) >= 0 Then

                    rowhandles.Add(.GetDataRow(arr(i))) 'Add the rows to the list.
                End If
            Next
            'update list to new value
            Dim dr_update As DataRow
            ' EndUpdate sits in Finally so grid painting resumes even if writing a value throws.
            Try
                .BeginUpdate()
                For i = 0 To rowhandles.Count - 1
                    dr_update = rowhandles(i)
                    dr_update.Item("CmoPayLibId") = lib_Id
                    dr_update.Item(colTdeId_Pay.FieldName) = tde_Id
                Next
            Finally
                .EndUpdate()
            End Try
        End With
        ' The new library and trade ids exist only in memory until this update writes them.
        Call UpdatePayItemHistory()
        Call StopWaitForm()
    End Sub

    Private Sub btnAssignClientLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssignClientLibrary.ItemClick


    End Sub

    Private Sub btnCancel_Click_1(sender As Object, e As EventArgs)
        Me.DialogResult = DialogResult.Cancel
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

#Region "History Type Filter"
    ''' <summary>
    ''' Loads the default template as the project. fillType 2 hides the project column, since every
    ''' row then belongs to one project. prjNu keeps the template id, so later search fills use it.
    ''' </summary>
    Private Sub btnLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLibrary.ItemClick
#Region "Fill with Default Project"
        If IsDBNull(defTemplate) = True Then
            XtraMessageBox.Show("No default Estimate is setup.")
        Else
            prjNu = defTemplate
            fillType = 2
            Call FillPayItemHistory(fillType, 0, "")
            colPrjMaId.Visible = False
        End If
#End Region
    End Sub

    ''' <summary>
    ''' Both exits, a cancelled dialog and a row that fails ValidateGridRow, stop the wait form
    ''' before returning.
    ''' </summary>
    Private Sub btnProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProject.ItemClick
#Region "Fill with Seclected Project"
        Call StartWaitForm("Loading Project...", "Loading...")
        Dim selectedRow As DataRow = Nothing

        Dim dia As New frmPrjUser
        dia.diaPrjSelect = True
        dia.ShowDialog()
        If dia.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Call StopWaitForm()
            Exit Sub
        End If

#Region "Fill Pay Items with Selected Project"
        Call StartWaitForm("Loading Project Pay Items...", "Loading...")
        If ValidateGridRow(dia.dgvProjects, "Select Valid Project", True) Then
            selectedRow = dia.dgvProjects.GetFocusedDataRow
        Else
            Call StopWaitForm()
            Exit Sub
        End If
        ' The chosen PrjMaId becomes prjNu, which later search fills also pass to
        ' FillPayItemHistory. The description box is cleared so the search text from a previous
        ' fill does not remain on screen.
        prjNu = selectedRow.Item("PrjMaId")
        fillType = 2
        Call FillPayItemHistory(fillType, prjNu, "")
        colPrjMaId.Visible = False
        txtDescription.Text = ""
        Call StopWaitForm()

#End Region
#End Region
    End Sub

    Private Sub btnClient_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClient.ItemClick
#Region "Fill with Selected Client"
        ' Client fills pass project 0 and an empty filter, and leave the project column's
        ' visibility unchanged.
        fillType = 3
        Call FillPayItemHistory(fillType, 0, "")
#End Region
    End Sub
#End Region
    Private Sub btnSelectCells_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelectCells.ItemClick
        ' Cell selection lets Find and Replace act on individual cells rather than whole rows.
        dgvPayItemHist.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
    End Sub
    ''' <summary>
    ''' Each selected cell is read as a string, and every case-sensitive occurrence of the find text
    ''' is replaced. For example, "Conc Wall" with find "Conc" and replace "Concrete" becomes
    ''' "Concrete Wall". A cell that fails shows a message and the loop continues. Failures include
    ''' a DBNull value that will not convert, a rejected new value, or an empty find string, which
    ''' makes String.Replace throw. New values stay in the grid's data source, and nothing here
    ''' writes them to the database.
    ''' </summary>
    Private Sub btnFindReplace_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFindReplace.ItemClick
        Dim f As String = XtraInputBox.Show("Find:", "Find and Replace", "")
        Dim r As String = XtraInputBox.Show("Replace with:", "Find and Replace", "")

        dgvPayItemHist.BeginDataUpdate()

        Dim arr As DevExpress.XtraGrid.Views.Base.GridCell()
        arr = dgvPayItemHist.GetSelectedCells()
        For Each cell As DevExpress.XtraGrid.Views.Base.GridCell In arr
            Try
                Dim value As String = dgvPayItemHist.GetRowCellValue(cell.RowHandle, cell.Column)
                Dim newValue As String = value.Replace(f, r)
                dgvPayItemHist.SetRowCellValue(cell.RowHandle, cell.Column, newValue)
            Catch ex As Exception
                XtraMessageBox.Show("Could not update: " & dgvPayItemHist.GetRowCellDisplayText(cell.RowHandle, cell.Column))
            End Try
        Next

        dgvPayItemHist.EndDataUpdate()
    End Sub

    Private Sub btnUpdateCells_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateCells.ItemClick
        UpdateCells(dgvPayItemHist)
    End Sub
    Private Sub frmPayHist_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stores the current layout under GridLayoutId. SystemGridLayout applies it again on the
        ' next load.
        Call SaveGridLayout(dgvPayItemHist, GridLayoutId)
    End Sub
#Region "Dialog Save and Cancel"
    Private Sub btnOk1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOk1.ItemClick
        ' PostEditor commits a value still open in a cell editor. UpdateCurrentRow then ends the
        ' row edit, so the DataRow holds that value before the dialog closes.
        If dgvPayItemHist.PostEditor Then
            dgvPayItemHist.UpdateCurrentRow()
        End If
        Select Case diaType
            Case Is = "Copy" 'Setup for the form to appear as a dialog
                Call CopyPayItem()
            Case "Import" 'Setup for the form to appear as a dialog

            Case Else 'Default Case

        End Select
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub bbtnCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnCancel.ItemClick
        Select Case diaType
            Case Is = "Copy" 'Setup for the form to appear as a dialog

            Case "Import"
                ' In Import mode the dcSelected column is removed from dtPayItemHist before the
                ' form closes, so the shared table no longer carries it.
                dtPayItemHist.Columns.Remove(dcSelected)

            Case Else 'Default Case

        End Select
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub btnSendToLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSendToLibrary.ItemClick
#Region "Send To Library"
        ' A negative focused handle means no data row is focused, either because the grid is empty
        ' or a group row has focus.
        If dgvPayItemHist.FocusedRowHandle < 0 Then
            XtraMessageBox.Show("No Pay Item selected, select Pay Item to send to library and try again.", "Send to Library", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else


            Dim CmoPayId As Integer = dgvPayItemHist.GetFocusedRowCellValue(colCmoPayId)
            CreateWorkTaskGroup(CmoPayId)


            ' Reloads the list with the current search text and prjNu after the work task group is
            ' created.
            FillPayItemsFromSearchQuery()


        End If
#End Region
    End Sub
#End Region

#Region "Pop-up Menu"
    Private Sub dgvPayItemHist_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles dgvPayItemHist.PopupMenuShowing
        ' Column header menus keep their default behaviour. Every other grid menu request opens
        ' popPayHistory at the cursor.
        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Column Then
            Exit Sub
        End If
        ''---Show Pay Item Popup on Regular Click---
        popPayHistory.ShowPopup(MousePosition)
    End Sub

    Private Sub btnResetLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResetLayout.ItemClick
        ' Restores the layout captured at load, then rewinds the stream so the next reset reads it
        ' from the start again.
        Me.dgvPayItemHist.RestoreLayoutFromStream(strLayoutDefaultPayItems)
        strLayoutDefaultPayItems.Seek(0, System.IO.SeekOrigin.Begin)
    End Sub

    ''' <summary>
    ''' The trade picker allows a single selection. Any result other than OK disposes the dialog and
    ''' exits. The focused trade id is read before Dispose because the tree list is no longer usable
    ''' after that.
    ''' </summary>
    Private Sub btnAssignTrade_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssignTrade.ItemClick
        With dgvPayItemHist
            Dim dia As New frmTdeSetup
            dia.formType = "Dialog"
            dia.tlsTrades.OptionsSelection.MultiSelect = False
            dia.ShowDialog()

            If dia.DialogResult <> Windows.Forms.DialogResult.OK Then
                dia.Dispose()
                Exit Sub
            End If

#Region "Assign Trade Code"
            Dim tdeId As Integer = dia.tlsTrades.GetFocusedRowCellValue(dia.tlcTradeId)
            dia.Dispose()
            Call StartWaitForm("Prirolio", "Loading...")
            ' Writes the trade id into the trade column of every selected row.
            ' UpdatePayItemHistory then saves the change.
            UpdateSelectedRows(dgvPayItemHist, colTdeId_Pay.FieldName, tdeId, False, True)
            Call UpdatePayItemHistory()
            Call StopWaitForm()
#End Region
        End With
    End Sub

    Private Sub btnOpenProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpenProject.ItemClick
        Dim projectId As Integer
        Dim CmoPayId As Integer
        ' Works only on a focused row that passes ValidateGridRow. Its project and pay item ids
        ' are then passed to OpenCostModel.
        If ValidateGridRow(dgvPayItemHist, "Go to Project", True) Then
            Dim view As GridView = CType(dgvPayItemHist, GridView)
            Dim selectedRow As DataRow
            selectedRow = view.GetFocusedDataRow()

            projectId = selectedRow("PrjMaId")
            CmoPayId = selectedRow("CmoPayId")

            OpenCostModel(projectId, CmoPayId, 0)
        Else

        End If
    End Sub

    ''' <summary>
    ''' Reloads dtPayItemHist through taPayItemHist without changing fillType, prjNu or the search
    ''' text.
    ''' </summary>
    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        Call StartWaitForm("Loading Pay Items...", "Loading...")
        Call FillDatatable(dtPayItemHist, taPayItemHist, True)
        Call StopWaitForm()
    End Sub

    Private Sub btnUpdateLibraryUp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateLibraryUp.ItemClick
        ' Takes the current footer summary value of the colCmoPayUp column across the loaded rows.
        ' Rows.Find looks up the library row by primary key using the focused row's CmoPayLibId,
        ' and exits quietly when no match is found. UpdatePayLibrary then saves the new
        ' CmoPayLibUp value.
        Dim estAvgUp As Decimal = colCmoPayUp.SummaryItem.SummaryValue
        Dim drupdatePayLibUp As DataRow = clsEstLibCostModel.DT_CmoPayMa.Rows.Find(dgvPayItemHist.GetFocusedRowCellValue(colCmoPayLibId))
        If drupdatePayLibUp Is Nothing Then Exit Sub
        drupdatePayLibUp.Item("CmoPayLibUp") = estAvgUp

        UpdatePayLibrary()

    End Sub

    Private Sub btnLoadPayItems_Click(sender As Object, e As EventArgs) Handles btnLoadPayItems.Click
        FillPayItemsFromSearchQuery()
    End Sub

#End Region

    ''' <summary>
    ''' Clears the table and builds a LIKE-style pattern from the description box. "pipe" becomes
    ''' "%pipe%", and an empty box jumps past the wrapping and keeps "%". The result is always a
    ''' type 1 fill for prjNu, with the project column shown first.
    ''' </summary>
    Public Sub FillPayItemsFromSearchQuery()
        Call StartWaitForm("Loading Pay Items", "Loading...")
        dtPayItemHist.Clear()

        Dim searchFilter = "%"
        Select Case txtDescription.Text
            Case Is = ""
                GoTo fillPayItems
        End Select
        searchFilter = "%" & txtDescription.Text & "%"

fillPayItems:
        fillType = 1
        FillPayItemHistory(fillType, prjNu, searchFilter)
        colPrjMaId.Visible = True ''PrjMaId is the Project Name Column
        colPrjMaId.VisibleIndex = 0
        Call StopWaitForm()
    End Sub

    ''' <summary>
    ''' Clears CmoPayLibId directly in the cmopayma table for each selected data row, using one
    ''' shared connection. Group row handles, which are negative, are skipped, and each CmoPayId is
    ''' passed as a parameter. Using closes the connection even if a command throws. These updates
    ''' bypass dtPayItemHist, so the grid is reloaded afterwards to pick them up.
    ''' </summary>
    Private Sub btnUnassignCostDB_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUnassignCostDB.ItemClick
        Dim rowHandles As Integer() = dgvPayItemHist.GetSelectedRows()

        ' Open one connection for all selected rows.
        Using conprjix As New MySqlConnection(csPrirolio)
            conprjix.Open()


            For Each rowHandle As Integer In rowHandles
                ' Skip invalid handles
                If rowHandle < 0 Then Continue For

                ' Get the CmoPayId value for the selected row
                Dim cmoPayId As Object = dgvPayItemHist.GetRowCellValue(rowHandle, "CmoPayId")

                ' SQL query to clear the CmoPayLibId field
                Dim query As String = "UPDATE cmopayma SET CmoPayLibId=NULL WHERE CmoPayId=@CmoPayId"
                ' Create the MySQL command object
                Dim cmd As New MySqlCommand(query, conprjix)

                ' Add the parameter to the MySQL command object
                cmd.Parameters.AddWithValue("@CmoPayId", cmoPayId)

                ' Execute the update query
                cmd.ExecuteNonQuery()
            Next
        End Using

        ' Refresh the dgvPayItemHist to reflect the changes.
        FillPayItemsFromSearchQuery()
    End Sub
End Class
