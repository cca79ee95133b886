' Maintains a library of cost items (work tasks) in a master grid, with a detail grid of each
' item's resources. On load, the form reads lookup data, binds the grid to dtCostItemLibrary,
' wires edits and deletions to save routines, sets dialog behaviour from formType and keeps the
' designer layout for Reset Layout. Changes to resource quantities, deletions and additions call
' CalcCrew_LibCosLabEqp, which totals crew and equipment from the item's child resource rows and
' saves the item. Tab-separated clipboard text can be pasted as new items, with trade codes and
' units resolved against the database, the master format and the UM table. Callers set formType
' and TradeFilterString before showing the form, because Load reads them, and read cosLibAssignId
' after an OK close.
Imports MySqlConnector
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid
Imports DevExpress.Data
Imports CaltaBex
Public Class frmWorkTasks
    Dim defTdeCode As String
    ''' <summary>
    ''' The last non-null trade chosen in the grid. It is also written into the column's
    ''' DefaultValue, so the next new row starts with this trade.
    ''' </summary>
    Public LastTrade As Int32
    Dim DT_Lib_Cos_Calc As DataTable = New DataTable
    ''' <summary>
    ''' The focused library row, captured when a resource quantity changes and passed to the
    ''' recalculation.
    ''' </summary>
    Dim DR_CosLib As DataRow
    Dim deletedRowBand As String
    ''' <summary>
    ''' Read by Load, ImportCopy, the closing handler and the OK buttons. The values tested are
    ''' "Library", "Copy", "Dialog", "Assign", "Import" and "Import Template". "Library" and any
    ''' unknown value leave the form as a plain editor.
    ''' </summary>
    Public formType As String = "Library"
    ''' <summary>
    ''' Id of the chosen cost item. The OK handlers set it so the caller can read it after the form
    ''' closes.
    ''' </summary>
    Public cosLibAssignId As Integer
    ''' <summary>
    ''' Key passed to SystemGridLayout on load and to SaveGridLayout on closing, so a stored layout
    ''' is applied and kept under the same id.
    ''' </summary>
    Dim GridLayoutId
    ''' <summary>
    ''' Applied as the grid's ActiveFilterString on load when it is not empty.
    ''' </summary>
    Public TradeFilterString = ""
    ''' <summary>
    ''' In-memory copy of the grid layout taken before any stored layout is applied. It is rewound
    ''' after every write and read so it can be restored repeatedly.
    ''' </summary>
    Dim strLayoutDefault As IO.Stream

    Public DirectoryPath As String = ""
    Public ExportPath As String = ""

    ''' <summary>
    ''' Loads the master format, the cost item library, resources and the trade drop-down before the
    ''' grid is bound to dtCostItemLibrary and the repository editors are assigned to the columns.
    ''' </summary>
    Private Sub frmPrjCosLib_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call modTrades.LoadMasterFormat()
        Call CostModel.LoadCostItemLibrary()
        Call SetupResourceLibrary()
        Call modTrades.SetupDropDownTrades()


        grcCostItemLibrary.DataSource = dtCostItemLibrary

        With dgvCostItemLibrary
            ' Both grids share the same delete-key handler. Only the master grid saves through
            ' CostModel.UpdateCosLibrary on RowUpdated; the resource grid saves in its own
            ' RowUpdated handler.
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            AddHandler .RowUpdated, AddressOf CostModel.UpdateCosLibrary
        End With

        With dgvCostItemResources
            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With

        ' Set ribbon drop down repository item
        colCmoCosLibTde.ColumnEdit = rilTrades
        colCmoCosLibUm.ColumnEdit = rilUm
        colCmoResUm.ColumnEdit = rilUm
        colCmoCosSource.ColumnEdit = rilCostSource
        colCmoCostLibAddCoId.ColumnEdit = rilAddCompany

        ' "Copy" also turns off multi-select so exactly one item is picked, and shows the ribbon
        ' page headers. "Dialog" and "Assign" only show the OK/Cancel page and make Enter press
        ' OK.
        Select Case formType
            Case "Library"
            Case "Copy"
                AcceptButton = btnOk
                pgrDialog.Visible = True
                dgvCostItemLibrary.OptionsSelection.MultiSelect = False
                RibbonControl1.ShowPageHeadersMode = ShowPageHeadersMode.Show
            Case "Dialog"
                AcceptButton = btnOk
                pgrDialog.Visible = True
            Case "Assign"
                AcceptButton = btnOk
                pgrDialog.Visible = True
            Case Else

        End Select

        'Keep the designer layout so Reset Layout can restore it
        strLayoutDefault = New IO.MemoryStream()
        ' Must run before SystemGridLayout below; otherwise the captured default would be the
        ' user's saved layout rather than the designer layout.
        dgvCostItemLibrary.SaveLayoutToStream(strLayoutDefault)
        strLayoutDefault.Seek(0, IO.SeekOrigin.Begin)

        Call SystemGridLayout(dgvCostItemLibrary, GridLayoutId)
        dgvCostItemLibrary.ExpandAllGroups()

        ' An empty filter string leaves whatever filter the restored layout carried.
        If TradeFilterString = "" Then
        Else
            dgvCostItemLibrary.ActiveFilterString = TradeFilterString
        End If

        With dgvCostItemResources
            .OptionsSelection.MultiSelect = True
        End With

        ' New items are added through btnAddNewWorkTask's edit form, not through a permanent
        ' new-item row.
        dgvCostItemLibrary.OptionsView.NewItemRowPosition = NewItemRowPosition.None

        ' Closes the wait form; this handler never opens one itself.
        bidcrm.StopWaitForm
    End Sub

    ''' <summary>
    ''' A missing trade does not reject the row at once: the trade dialog is offered first. Cancel,
    ''' or no selection (id 0), rejects the row. Every column tagged "Required" is then checked, and
    ''' each empty one is flagged, not only the first.
    ''' </summary>
    Private Sub dgvCostItemLibrary_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles dgvCostItemLibrary.ValidateRow
        Dim view As GridView = CType(sender, GridView)
        ' Check if the Trade column has a value
        Dim tradeValue As Object = view.GetRowCellValue(e.RowHandle, colCmoCosLibTde)
        If tradeValue Is Nothing OrElse String.IsNullOrWhiteSpace(tradeValue.ToString()) Then
            Dim TradeId As Int32 = GetTradeIdFromDialog()
            ' If no Trade is selected, show an error and prevent the row from being saved
            If TradeId = 0 Then
                e.Valid = False
                view.SetColumnError(colCmoCosLibTde, "Trade is required.")
                MessageBox.Show("Please select a Trade for this Cost Item.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            Else
                ' Writing the chosen trade back into the row lets the Required loop below see it
                ' as filled.
                view.SetRowCellValue(e.RowHandle, colCmoCosLibTde, TradeId)
            End If
        End If
        ' Loop through all columns to check if they have a "Required" tag
        For Each col As GridColumn In view.Columns

            ' Get the cell value for the column
            Dim cellValue As Object = view.GetRowCellValue(e.RowHandle, col)
            ' Untagged columns are skipped. The tag is compared as text, so only the exact string
            ' "Required" triggers the check.
            If col.Tag IsNot Nothing Then
                If col.Tag.ToString() = "Required" Then
                    ' DBNull, Nothing and whitespace-only text all count as missing.
                    If cellValue Is Nothing OrElse cellValue Is System.DBNull.Value OrElse String.IsNullOrWhiteSpace(cellValue.ToString()) Then
                        ' Set the row as invalid if a required value is missing and display an error message
                        e.Valid = False
                        view.SetColumnError(col, col.Caption & " is required")
                    End If


                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' The row stays in edit with its column errors shown. Without NoAction, the grid would add its
    ''' own error dialog on top of the message already shown.
    ''' </summary>
    Private Sub dgvCostItemLibrary_InvalidRowException(sender As Object, e As InvalidRowExceptionEventArgs) Handles dgvCostItemLibrary.InvalidRowException
        ' Handle invalid row exceptions
        ' Suppress error dialog by setting ExceptionMode to NoAction
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction
    End Sub
    Private Sub DefaultValues()
    End Sub
    ''' <summary>
    ''' Sums ResourceQty over the item's child rows in relation cmocoslib_cmoresma_lib. Type 100
    ''' adds to crew, type 200 adds to equipment, and other types are ignored. Example: children
    ''' (100, 2), (100, 1), (200, 3) give crew 3 and equipment 3. An item with no children gets 0
    ''' for both. The totals are written to the row and saved.
    ''' </summary>
    Sub CalcCrew_LibCosLabEqp(DR_CosLib As DataRow)
        Const ResType_Crew = 100
        Const ResType_Eqp = 200

        Dim CmoCostLibCrew As Decimal = 0
        Dim CmoCostLibEqp As Decimal = 0

        Dim DR_Res As DataRow

        For Each DR_Res In DR_CosLib.GetChildRows("cmocoslib_cmoresma_lib")
            Select Case DR_Res("CmoResLiTy")
                Case ResType_Crew
                    CmoCostLibCrew += DR_Res("ResourceQty")
                Case ResType_Eqp
                    CmoCostLibEqp += DR_Res("ResourceQty")
            End Select
        Next

        DR_CosLib("CmoCostLibCrew") = CmoCostLibCrew
        DR_CosLib("CmoCostEqp") = CmoCostLibEqp
        ' Saves on every call, so each recalculated row triggers a save.
        UpdateCosLibrary()
    End Sub

    ''' <summary>
    ''' Only ResourceQty edits trigger recalculation. The parent is taken as the master grid's
    ''' focused row, not looked up from the edited resource row.
    ''' </summary>
    Private Sub dgvCostItemResources_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvCostItemResources.CellValueChanged

        Dim view As GridView = CType(sender, GridView)
        Select Case e.Column.FieldName
            Case "ResourceQty"
                DR_CosLib = dgvCostItemLibrary.GetFocusedDataRow
                CalcCrew_LibCosLabEqp(DR_CosLib)
        End Select
    End Sub

    ''' <summary>
    ''' Clearing the trade to null leaves LastTrade and the column default unchanged. Edits to any
    ''' other column are ignored here.
    ''' </summary>
    Private Sub dgvCostItemLibrary_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvCostItemLibrary.CellValueChanged
        Dim view As GridView = CType(sender, GridView)

        Select Case e.Column.FieldName
            Case colCmoCosLibTde.FieldName
                If IsDBNull(e.Value) Then
                    Exit Sub
                End If
                LastTrade = e.Value
                dtCostItemLibrary.Columns(colCmoCosLibTde.FieldName).DefaultValue = LastTrade
            Case Else
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' The resource table is saved first, so the deleted quantity is gone before the focused item's
    ''' totals are recomputed.
    ''' </summary>
    Private Sub dgvCostItemResources_RowDeleted(sender As Object, e As RowDeletedEventArgs) Handles dgvCostItemResources.RowDeleted
        UpdateDatatable(dtWorkTaskResource, taWorkTaskResource, "SELECT * FROM worktask_resources")
        Dim drCosLib As DataRow = dgvCostItemLibrary.GetFocusedDataRow
        CalcCrew_LibCosLabEqp(drCosLib)

    End Sub

    ''' <summary>
    ''' PostEditor and then UpdateCurrentRow commit any open edit, so the focused row's values are
    ''' current. In "Assign" mode the focused item's id is stored and the form closes. "Import" does
    ''' nothing here.
    ''' </summary>
    Private Sub ImportCopy()
        With dgvCostItemLibrary
            .PostEditor()
            .UpdateCurrentRow()
        End With
        Select Case formType
            Case "Import"
            Case "Assign"
                Dim drCosLib As DataRow = dgvCostItemLibrary.GetFocusedDataRow
                cosLibAssignId = drCosLib("CmoCosLibId")
                Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' Opens the resource picker. On confirm, every row in dtSelectedResources is added to every
    ''' selected library item with both amounts set to 1. Each item is then recalculated once.
    ''' Example: 2 items and 3 resources give 6 AddResourcetoCostLibrary calls and 2 recalculations.
    ''' Cancel adds nothing.
    ''' </summary>
    Sub LibraryResourceSelection()
        Using bidresources As New diaSelectResources
            bidresources.formType = "Select"
            bidresources.ShowDialog()

            If bidresources.DialogResult = DialogResult.Cancel Then
                Exit Sub
            End If

            Dim ResourceUi As Integer
            Dim CosResourceId As Int32
            ' The targets are the rows selected in the library grid, not the picked resources.
            Dim SelectedResources As List(Of DataRow) = GetSelectedGridRows(dgvCostItemLibrary)
            For Each DrSelect In SelectedResources
                CosResourceId = DrSelect(colCmoCosLibId.FieldName)
                Dim DR_Res As DataRow
                For Each DR_Res In dtSelectedResources.Rows
                    ResourceUi = DR_Res("CmoResLiUi")
                    AddResourcetoCostLibrary(ResourceUi, DrSelect, 1D, 1D)
                Next
                CalcCrew_LibCosLabEqp(DrSelect)
            Next
        End Using


    End Sub
    ''' <summary>
    ''' The focused item must be a saved row with a database id before resources can be attached to
    ''' it.
    ''' </summary>
    Private Sub btnAddResources_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddResources.ItemClick
        'Validate Cost Item Row is selected with an ID from the database!!!!!
        If Not ValidateGridRow(dgvCostItemLibrary, "Cost Item", True) Then
            XtraMessageBox.Show("Please select a valid Cost Item to add resources to.", "Add Resources", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Call LibraryResourceSelection()

        bidcrm.StopWaitForm()


        ' Reloads the resource table so the rows just added appear. The focused item is then
        ' recalculated and its detail expanded to show them.
        FillDatatable(dtWorkTaskResource, taWorkTaskResource, False)
        CalcCrew_LibCosLabEqp(dgvCostItemLibrary.GetFocusedDataRow)

        dgvCostItemLibrary.ExpandMasterRow(dgvCostItemLibrary.FocusedRowHandle)


    End Sub

    ''' <summary>
    ''' Recalculates every library row. Each row is saved inside CalcCrew_LibCosLabEqp, so time
    ''' grows with the size of the library.
    ''' </summary>
    Private Sub btnReCalcRows_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnReCalcRows.ItemClick
        bidcrm.StartWaitForm("Recalculating Crew And Equipment", "Loading...")

        Dim DR_Res As DataRow
        For Each DR_Res In dtCostItemLibrary.Rows
            Call CalcCrew_LibCosLabEqp(DR_Res)
        Next
        bidcrm.StopWaitForm()

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Stores the grid layout under GridLayoutId each time the form closes. The "Import" and
    ''' "Assign" branches take no extra action.
    ''' </summary>
    Private Sub frmPrjCosLib_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SaveGridLayout(dgvCostItemLibrary, GridLayoutId, True)
        Select Case formType
            Case "Import"
            Case "Assign"
        End Select
    End Sub
    ''' <summary>
    ''' One trade is picked and written to every selected row, followed by a single save. A save
    ''' failure is shown to the user rather than raised.
    ''' </summary>
    Private Sub btnUpdateTrade_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpdateTrade.ItemClick
        Dim TradeId As Int32 = GetTradeIdFromDialog()
        If TradeId = 0 Then
            XtraMessageBox.Show("No Trade was selected, please select a trade and try again.", "Update Trade", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        UpdateSelectedRows(dgvCostItemLibrary, colCmoCosLibTde.FieldName, TradeId, False, True)
        Try
            UpdateCosLibrary()
        Catch ex As Exception
            XtraMessageBox.Show("The trades could not be saved: " & ex.Message, "Update Trade", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub
    ''' <summary>
    ''' Shows the trade setup form in "Dialog" mode and returns the TdeId of its focused tree row.
    ''' Cancel leaves the Using block early, and the function returns its default of 0. Callers
    ''' treat 0 as no trade chosen.
    ''' </summary>
    Private Function GetTradeIdFromDialog() As Int32
        Dim TradeId As Int32 = 0
        Using tradeSetup As New frmTdeSetup
        With tradeSetup
            .Text = "Trade Setup"
            .formType = "Dialog"
            .Width = 900
            .Height = 600
            .ShowDialog()
            If .DialogResult = DialogResult.Cancel Then
                Exit Function
            End If
            ' After OK, the value is read from whichever row is focused in the dialog's trade
            ' list.
            Dim focusedRow As DataRow = .tlsTrades.GetFocusedDataRow
            TradeId = focusedRow("TdeId")
        End With
        End Using
        Return TradeId
    End Function

    Private Sub btnSyncPlanswift_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSyncPlanswift.ItemClick
        Call AddToPlanswift_TemplatePayItems(defTemplate, "Work Task")
    End Sub

    Private Sub btnFindReplace_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFindReplace.ItemClick
        dgvFindReplace(dgvCostItemLibrary)
    End Sub

    ''' <summary>
    ''' Runs ImportCopy first, so any open edit is committed and, in "Assign" mode, the id is
    ''' recorded before the result is set.
    ''' </summary>
    Private Sub btnOk_Click_1(sender As Object, e As EventArgs) Handles btnOk.Click
        ImportCopy()
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Disposes after closing, so the caller cannot read fields from this instance after a cancel.
    ''' </summary>
    Private Sub btnCancel_Click_1(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Filter rows and the new-item row have no stored id, so they are refused. Any other focused
    ''' row sets cosLibAssignId for every formType; "Import" also runs ImportCopy.
    ''' </summary>
    Private Sub btnDiaOk_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDiaOk.ItemClick
        If dgvCostItemLibrary.IsFilterRow(dgvCostItemLibrary.FocusedRowHandle) Then
            XtraMessageBox.Show("Selected row Is a filter row, please Select a valid row And Try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If dgvCostItemLibrary.IsNewItemRow(dgvCostItemLibrary.FocusedRowHandle) Then
            XtraMessageBox.Show("Selected row Is a New row, please Select a valid row And Try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        cosLibAssignId = dgvCostItemLibrary.GetFocusedRowCellValue(colCmoCosLibId)
        Select Case formType
            Case "Import"
                ImportCopy()
            Case "Import Template"

        End Select
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnDiaCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDiaCancel.ItemClick
        DialogResult = DialogResult.Cancel
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the cost code column down over the grid, then saves the library.
    ''' </summary>
    Private Sub btnFillDown_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFillDown.ItemClick
        dgvFillDownAndCount(dgvCostItemLibrary, colCmoCosLibCc.FieldName)
        CostModel.UpdateCosLibrary()
    End Sub

    Private Sub btnResetLayout_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnResetLayout.ItemClick
        'Load the Default Grid Layout
        dgvCostItemLibrary.RestoreLayoutFromStream(strLayoutDefault)
        ' Rewinds so the next reset reads the layout from the start again.
        strLayoutDefault.Seek(0, IO.SeekOrigin.Begin)
    End Sub
    Private Sub btnImportExcel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportExcel.ItemClick
        ExcelPasteLibraryCostItems(True)
    End Sub

    ''' <summary>
    ''' Reads tab-separated clipboard text. Column order is: 0 trade code, 1 description, 2 UM, 3-7
    ''' plug unit costs (labour, equipment, material, subcontract, other), 8 cost source, 9 Q1Hr, 10
    ''' number. Only the first row's column count is checked: 11 with costs, 3 without. Every row is
    ''' added and saved one at a time. An error aborts the remaining rows, but rows already added
    ''' stay saved.
    ''' </summary>
    Public Sub ExcelPasteLibraryCostItems(IncludeCost As Boolean)
        Dim TdeId As Int32
        Dim strUmId As String
        Dim strTdeCode As String
        Dim strCostItemDesc As String

        Try
            ' Splits on either CR or LF. RemoveEmptyEntries drops the empty piece between them, so
            ' each CRLF yields one row break.
            Dim rowDelimiters() As Char = {ControlChars.CrLf(0), ControlChars.CrLf(1)}
            Dim columnDelimiter() As Char = {ControlChars.Tab}
            Dim iData As IDataObject = Clipboard.GetDataObject()

            ' get text data from clipboard
            Dim strBuffer As String =
            CType(iData.GetData(DataFormats.Text), String)

            ' separate into rows
            Dim strRows() As String =
            strBuffer.Split(rowDelimiters, StringSplitOptions.RemoveEmptyEntries)

            Dim i As Integer = 0
            ' The column count is checked only on this first row; later rows with fewer cells fail
            ' on indexing and end up in the Catch.
            Dim strColumns() As String = strRows(i).Split(columnDelimiter)

            If IncludeCost Then
                If strColumns.Length <> 11 Then
                    XtraMessageBox.Show("You have copied too many Columns, you can only paste 4 columns: Client No., Description, Qty and UM, Please re-copy and try again", "Import Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            Else
                If strColumns.Length <> 3 Then
                    XtraMessageBox.Show("You have copied too many Columns, you can only paste 4 columns: Client No., Description, Qty and UM, Please re-copy and try again", "Import Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            End If

            bidcrm.StartWaitForm("Prirolio", "Loading...")
            ' now in an array row by row, copy data to listview rows
            While i < strRows.Length
                Dim drCosItem As DataRow
                drCosItem = dtCostItemLibrary.NewRow()

                ' A new connection is opened for each pasted row.
                Using cn = New MySqlConnection(csPrirolio)
                    cn.Open()
                    strColumns = strRows(i).Split(columnDelimiter)
                    ' A blank description skips the duplicate and trade lookups, but the row is
                    ' still added below with the current TdeId.
                    If strColumns(1) = "" Then
                    Else
                        strColumns = strRows(i).Split(columnDelimiter)

                        'Get TdeId and Um
                        strCostItemDesc = strColumns(1)
                        Dim cmdDe = New MySqlCommand("SELECT CmoCosLibDe FROM cmocoslib WHERE CmoCosLibDe=@CmoCosLibDe", cn)
                        cmdDe.Parameters.AddWithValue("@CmoCosLibDe", strCostItemDesc)

                        'Check it does not exists
                        Dim rowsDe = dtCostItemLibrary.Select("CmoCosLibDe='" & strCostItemDesc.Replace("'", "''") & "'")
                        If rowsDe.Count >= 1 Then
                            i += 1
                            Continue While
                        End If

                        ' Descriptions longer than 255 characters are cut to their first 255.
                        If strCostItemDesc.Length > 255 Then
                            strCostItemDesc = strCostItemDesc.Substring(0, 255)
                        End If
                        drCosItem("CmoCosLibDe") = strCostItemDesc

                        strTdeCode = strColumns(0)
                        If strColumns(0) = "" Then
                        Else
                            Dim cmdTdeId = New MySqlCommand("SELECT TdeId From trade WHERE TdeCode=@TdeCode", cn)
                            cmdTdeId.Parameters.AddWithValue("@TdeCode", strTdeCode)
                            ' When no trade matches, ExecuteScalar returns Nothing, which converts
                            ' to 0 in the Int32 and triggers the lookup below.
                            TdeId = cmdTdeId.ExecuteScalar

                            If TdeId = 0 Then
                                Call LoadMasterFormat()
                                Dim rowsM() As DataRow
                                rowsM = dtMasterFormat.Select("Code='" & strTdeCode.Replace("'", "''") & "'")
                                ' Only an exact single match in the master format is imported
                                ' automatically. No match, or several matches, goes to the user
                                ' prompt.
                                If rowsM.Count = 1 Then
                                    Call ImportTradeFromMasterFormat(rowsM(0), TdeId)
                                Else
                                    ' The wait form is stopped before the prompt so it does not
                                    ' cover the message box; it is restarted after the Using
                                    ' block.
                                    bidcrm.StopWaitForm()
                                    If XtraMessageBox.Show("Trade " & strTdeCode & " does not exists, do you want to create it?", "Import Error", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                                        Using TdeSetup As New frmTdeSetup
                                            TdeSetup.formType = "Dialog"
                                            TdeSetup.FindFilter = strTdeCode
                                            Clipboard.SetText(strTdeCode)
                                            TdeSetup.ShowDialog()
                                        End Using
                                        ' Re-runs the same trade query, so a trade created in the
                                        ' setup dialog is picked up. If none was created, TdeId
                                        ' stays 0.
                                        TdeId = cmdTdeId.ExecuteScalar
                                    Else
                                        ' Choosing No skips this row, and the index is advanced so
                                        ' the loop does not repeat it.
                                        i += 1
                                        Continue While
                                    End If
                                End If
                            End If
                        End If
                    End If
                End Using

                bidcrm.StartWaitForm("Prirolio", "Loading...")
                drCosItem("CmoCosLibTde") = TdeId

                strUmId = strColumns(2)
                ' A UM longer than 4 characters is not accepted. The user picks one from the UM
                ' library, and cancelling falls back to "LS".
                If strUmId.Length > 4 Then
                    XtraMessageBox.Show("UM is not valid, please select a UM from PriroLio.", "Excel Import")
                    Using formUm As New diaUserControl
                    Dim pnlUm As New xucUmLibrary
                    pnlUm.Parent = formUm.pnlMain
                    pnlUm.Dock = DockStyle.Fill
                    formUm.ShowDialog()
                    If formUm.DialogResult = DialogResult.OK Then
                        Dim UmRow As DataRow = pnlUm.dgvUm.GetFocusedDataRow
                        strUmId = UmRow("UmId")
                    Else
                        XtraMessageBox.Show("UM was not selected, UM is set to LS.", "Excel Import")
                        strUmId = "LS"
                    End If
                    End Using
                Else
                    ' A short unknown UM is created on the fly, with its description equal to its
                    ' id and type 0, then saved before it is used.
                    If IsNothing(dtUm.Rows.Find(strUmId)) Then
                        Dim drUm = dtUm.NewRow
                        drUm("UmId") = strUmId
                        drUm("UmDesc") = strUmId
                        drUm("UmTypeId") = 0
                        ALVARIAValues(drUm, True)
                        dtUm.Rows.Add(drUm)
                        UpdateUm()
                    Else
                    End If
                End If
                drCosItem("CmoCosLibUm") = strUmId

                If IncludeCost Then
                    'Plug Labor Unit
                    If strColumns(3) = "" Then
                    Else
                        drCosItem("CmoCostPlugLabUp") = strColumns(3)
                    End If

                    'Plug Equip Unit
                    If strColumns(4) = "" Then
                    Else
                        drCosItem("CmoCostPlugEqpUp") = strColumns(4)
                    End If

                    'Plug Mat Unit
                    If strColumns(5) = "" Then
                    Else
                        drCosItem("CmoCostPlugMatUp") = strColumns(5)
                    End If

                    'Plug Sub Unit
                    If strColumns(6) = "" Then
                    Else
                        drCosItem("CmoCostPlugSubUp") = strColumns(6)
                    End If

                    'Plug Others Unit
                    If strColumns(7) = "" Then
                    Else
                        drCosItem("CmoCostPlugOthUp") = strColumns(7)
                    End If

                    Dim strCostSource As String = "Detail"
                    If strColumns(8) = "" Then
                    Else
                        strCostSource = strColumns(8) ' e.g. "Plug"
                    End If

                    ' "Plug" maps to 2. "Detail", a blank cell or any other text maps to 1.
                    Dim Source As Integer = 1 ' Detail
                    Select Case strCostSource
                        Case "Detail"
                            Source = 1
                        Case "Plug"
                            Source = 2
                    End Select

                    drCosItem("CmoCosSource") = Source

                    ' Cell text is assigned straight to typed columns. A value that fails to
                    ' convert lands in the Catch and stops the paste.
                    If strColumns(9) = "" Then
                    Else
                        drCosItem("CmoCosLibQ1Hr") = strColumns(9)
                    End If

                    If strColumns(10) = "" Then
                    Else
                        drCosItem("CmoCosLibNo") = strColumns(10)

                    End If
                End If
                ' Each row is added and saved at once, so rows already added stay saved when a
                ' later row fails.
                dtCostItemLibrary.Rows.Add(drCosItem)

                CostModel.UpdateCosLibrary()

                ' Every path through the loop advances i; the skip branches do so before Continue
                ' While.
                i = i + 1
            End While
            bidcrm.StopWaitForm()

        Catch ex As Exception
            bidcrm.StopWaitForm()
            XtraMessageBox.Show("Columns were not in the correct order or have data issues!", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes from whichever view has focus, either the library grid or a resource detail view.
    ''' The matching RowDeleted handler then saves the deletion.
    ''' </summary>
    Private Sub btnDelete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDelete.ItemClick
        Dim dgvC As GridView = grcCostItemLibrary.FocusedView
        dgvC.DeleteSelectedRows()
    End Sub

    Private Sub btnExcelTemplate_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExcelTemplate.ItemClick
    End Sub

    ''' <summary>
    ''' Public handler for a hosting panel's close. It saves the layout the same way FormClosing
    ''' does.
    ''' </summary>
    Public Sub Panel_Closed(Sender As Object, e As EventArgs)
        SaveGridLayout(dgvCostItemLibrary, GridLayoutId, True)
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefresh.ItemClick
        RefreshCostItemLibrary(True)
    End Sub

    Private Sub tlsMasterFormat_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs)

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only when attached elsewhere. It syncs the
    ''' grid to the focused trade node.
    ''' </summary>
    Private Sub tlsTrades_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs)
        SyncTreeToGridTradeCostItemLibrary(e.Node)
    End Sub
    Private Sub dgvCostItemLibrary_DoubleClick(sender As Object, e As EventArgs) Handles dgvCostItemLibrary.DoubleClick
    End Sub

    ''' <summary>
    ''' Clears the table before refilling it with the given work task's resources, so rows from the
    ''' previous task do not remain.
    ''' </summary>
    Sub LoadWorkTaskResources(WorkTaskId As Int32)
        dtWorkTaskResource.Clear()
        cmdWorkTaskResource.Parameters("@WorkTaskId").Value = WorkTaskId
        FillDatatable(dtWorkTaskResource, taWorkTaskResource, False)

    End Sub

    ''' <summary>
    ''' Each selected item is duplicated by its id. The whole library is then reloaded and its
    ''' groups expanded again.
    ''' </summary>
    Private Sub btnDuplicate_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDuplicate.ItemClick
        Dim SelectedWorkTasks As List(Of DataRow) = GetSelectedGridRows(dgvCostItemLibrary)
        For Each drSelected As DataRow In SelectedWorkTasks
            Dim WorkTaskId As Int32 = drSelected(colCmoCosLibId.FieldName)
            ExecuteDuplicateWorkTask(WorkTaskId)
        Next

        RefreshCostItemLibrary(True)
        dgvCostItemLibrary.ExpandAllGroups()
    End Sub

    ''' <summary>
    ''' Every committed resource row edit saves the whole resource table.
    ''' </summary>
    Private Sub dgvCostItemResources_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvCostItemResources.RowUpdated
        UpdateDatatable(dtWorkTaskResource, taWorkTaskResource, "SELECT * FROM worktask_resources")
    End Sub

    Private Sub btnExpandAll_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExpandAll.ItemClick
        ExpandAllMasterRowsRecursive(dgvCostItemLibrary)
    End Sub
    ''' <summary>
    ''' Visits visible rows. Group rows have negative handles and are skipped. A master row is
    ''' expanded before GetDetailView is called, so its detail views exist and can be expanded in
    ''' turn at every depth.
    ''' </summary>
    Private Sub ExpandViewRecursive(view As DevExpress.XtraGrid.Views.Grid.GridView)
        For rowIndex As Integer = 0 To view.RowCount - 1
            Dim rowHandle As Integer = view.GetVisibleRowHandle(rowIndex)
            If rowHandle >= 0 AndAlso view.IsMasterRow(rowHandle) Then
                view.SetMasterRowExpanded(rowHandle, True)

                ' Process nested detail views
                Dim relationCount As Integer = view.GetRelationCount(rowHandle)
                For relationIndex As Integer = 0 To relationCount - 1
                    Dim detailView As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(view.GetDetailView(rowHandle, relationIndex), DevExpress.XtraGrid.Views.Grid.GridView)
                    If detailView IsNot Nothing Then
                        ExpandViewRecursive(detailView)
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' BeginUpdate defers repainting until the recursion ends. EndUpdate and StopWaitForm sit in
    ''' Finally so the view and the wait form are released even if expansion fails.
    ''' </summary>
    Private Sub ExpandAllMasterRowsRecursive(view As DevExpress.XtraGrid.Views.Grid.GridView)
        If view Is Nothing Then Return

        view.BeginUpdate()
        Try
            bidcrm.StartWaitForm("Expanding All Rows", "Loading...")
            ExpandViewRecursive(view) ' Start recursion with the provided view
        Finally
            view.EndUpdate()
            bidcrm.StopWaitForm()
        End Try
    End Sub
    Private Sub CollapseAllMasterRowsRecursive(view As DevExpress.XtraGrid.Views.Grid.GridView)
        If view Is Nothing Then Return

        view.BeginUpdate()
        Try
            CollapseViewRecursive(view) ' Start recursion with the provided view
        Finally
            view.EndUpdate()
        End Try
    End Sub
    ''' <summary>
    ''' Nested views are collapsed before their master row, because a detail view can no longer be
    ''' reached through GetDetailView once its parent is collapsed.
    ''' </summary>
    Private Sub CollapseViewRecursive(view As DevExpress.XtraGrid.Views.Grid.GridView)
        For rowIndex As Integer = 0 To view.RowCount - 1
            Dim rowHandle As Integer = view.GetVisibleRowHandle(rowIndex)
            If rowHandle >= 0 AndAlso view.IsMasterRow(rowHandle) Then
                ' Collapse nested detail views first
                Dim relationCount As Integer = view.GetRelationCount(rowHandle)
                For relationIndex As Integer = 0 To relationCount - 1
                    Dim detailView As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(view.GetDetailView(rowHandle, relationIndex), DevExpress.XtraGrid.Views.Grid.GridView)
                    If detailView IsNot Nothing Then
                        ' Recursively call this function for nested views
                        CollapseViewRecursive(detailView)
                    End If
                Next

                ' Collapse the master row
                view.SetMasterRowExpanded(rowHandle, False)
            End If
        Next
    End Sub

    Private Sub btnCollapseAll_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCollapseAll.ItemClick
        CollapseAllMasterRowsRecursive(dgvCostItemLibrary)
    End Sub

    ''' <summary>
    ''' When the save of a deletion reports failure, the library is reloaded so the grid again
    ''' matches the stored data.
    ''' </summary>
    Private Sub dgvCostItemLibrary_RowDeleted(sender As Object, e As RowDeletedEventArgs) Handles dgvCostItemLibrary.RowDeleted
        If UpdateDatatable(dtCostItemLibrary, taCostItemLibrary, "") Then
        Else
            RefreshCostItemLibrary(True)
            dgvCostItemLibrary.ExpandAllGroups()

        End If

    End Sub

    ''' <summary>
    ''' Reloads the library each time the form is activated, so changes made in other forms appear.
    ''' </summary>
    Private Sub frmWorkTasks_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RefreshCostItemLibrary(True)
    End Sub

    ''' <summary>
    ''' Commits any open edit, switches the grid to the in-place edit form, then adds a row.
    ''' BeginInvoke defers ShowEditForm until AddNewRow has finished moving focus. The check
    ''' confirms that the new row is actually focused before the form opens.
    ''' </summary>
    Private Sub btnAddNewWorkTask_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddNewWorkTask.ItemClick
        Dim gridView = dgvCostItemLibrary
        If gridView Is Nothing Then Return
        gridView.CloseEditor()
        gridView.UpdateCurrentRow()
        gridView.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.EditFormInplaceHideCurrentRow

        gridView.AddNewRow()
        ' Use BeginInvoke to ensure focus is set after the current operation completes
        BeginInvoke(New Action(Sub()
                                   If gridView.FocusedRowHandle = GridControl.NewItemRowHandle OrElse gridView.IsNewItemRow(gridView.FocusedRowHandle) Then
                                       gridView.ShowEditForm()
                                   End If
                               End Sub))
    End Sub
    Private Sub dgvCostItemLibrary_CustomDrawRowPreview(sender As Object, e As RowObjectCustomDrawEventArgs) Handles dgvCostItemLibrary.CustomDrawRowPreview

    End Sub

End Class
