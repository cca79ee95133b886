' Handles the proposal form's ribbon buttons and grid events: pricing and previewing proposals,
' importing and editing project scopes and their images, adding and repricing proposal pay items,
' refreshing, placing calls, and building PDF file names. Actions that read grid data first call
' PostAndUpdateCurrentRows so open editors reach the DataTables. Scope changes are passed to
' UpdatePrjScopes. Proposal item changes follow one chain: UpdateProposalItems, then
' ExecuteSyncProposalItems for the project, then refilling dtProposalItems and DT_PrjProCn. The
' handlers share the form's prjNu, woId, curScopeType and formLoaded state.
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json.Linq
Imports DevExpress.Utils.Menu
Imports System.Net.Mail
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports MySqlConnector
Imports DevExpress.Charts.Native
Imports DevExpress.XtraCharts
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports CaltaBex
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel
Imports System.Data.Common
Imports DevExpress.Data

Partial Public Class frmProposals
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Prices the focused proposal and then calls UpdateProposals. It needs a focused data row
    ''' whose AddCoCnId is set; otherwise it shows a message and changes nothing.
    ''' </summary>
    Private Sub btnCalcProposal_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalcProposal.ItemClick

        ' The row comes from whichever view of grcProposals has focus, which may be a detail view
        ' rather than dgvProposals.
        Dim view As GridView = grcProposals.FocusedView
        Dim row As DataRow = view.GetFocusedDataRow

        If IsNothing(row) Then
            XtraMessageBox.Show("No contact selected, please select a recipient and try again.", "Preview Proposal")
            Exit Sub
        End If

        If IsDBNull(row("AddCoCnId")) Then
            XtraMessageBox.Show("No contact selected, please select a recipient and try again.", "Preview Proposal")
            Exit Sub
        End If

        UpdateProposalPricing(row)
        UpdateProposals()

    End Sub

    ''' <summary>
    ''' Commits any open cell editor and any pending row edit on both the proposals grid and the
    ''' scopes grid. A value still being typed would otherwise be missing from the DataTables when a
    ''' preview, import, folder open, close or item sync reads them.
    ''' </summary>
    Private Sub PostAndUpdateCurrentRows()
        With dgvProposals
            .PostEditor()
            .UpdateCurrentRow()
        End With
        With dgvPrjScopes
            .PostEditor()
            .UpdateCurrentRow()
        End With
    End Sub

    Private Sub btnPreviewProposal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPreviewProposal.ItemClick
        PostAndUpdateCurrentRows()
        ProposalPreview()
    End Sub

    Private Sub btnScopeGroups_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnScopeGroups.ItemClick
        ' The button's Tag and Caption tell OpenEntityItems which entity list to open.
        OpenEntityItems(e.Item.Tag, e.Item.Caption, "")
    End Sub

    ''' <summary>
    ''' Shows frmScopes as a dialog. On OK, each selected standard scope is copied into a new
    ''' dtPrjProScopes row for this project and estimate.
    ''' </summary>
    Private Sub btnImportScopes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportScopes.ItemClick
        PostAndUpdateCurrentRows()
        Using f As New frmScopes
            f.formType = "Dialog"
            f.ShowDialog()
            If f.DialogResult = Windows.Forms.DialogResult.OK Then
                StartWaitForm("Importing Scopes", "Loading...")
                With f.dgvScopes
                    Dim selectedRowDataArr As ArrayList = New ArrayList()

                    ' Selected rows are collected before any are added. Group rows have negative
                    ' handles and are skipped.
                    Dim selection() As Integer = .GetSelectedRows
                    For v = 0 To selection.Length - 1
                        Dim rowHandle As Integer = selection(v)
                        If rowHandle >= 0 Then ' does not count group rows
                            selectedRowDataArr.Add(.GetDataRow(rowHandle))
                        End If
                    Next
                    ' The Finally block makes sure EndUpdate on the dialog's grid and StopWaitForm
                    ' still run if a row fails to import.
                    Try
                        .BeginUpdate()
                        For u = 0 To selectedRowDataArr.Count - 1
                            Dim dr As DataRow = selectedRowDataArr.Item(u)
                            Dim row As DataRow = dtPrjProScopes.NewRow
                            ' curScopeType is set for each row because numbers are assigned within
                            ' a scope type. Each imported row is added to dtPrjProScopes before
                            ' the next iteration, so the table passed to NextScopeNumber already
                            ' holds the earlier rows of the same import.
                            curScopeType = dr("PrjProScopeStdType")
                            row("PrjProScopeType") = curScopeType
                            Dim scopeNu As Integer = NextScopeNumber(dtPrjProScopes, colPrjProScopeNu.FieldName, curScopeType, "PrjProScopeType")
                            row("PrjProScopeNu") = scopeNu
                            row("PrjProScopeDe") = dr("PrjProScopeStdDe")
                            row("PrjProScopeStdId") = dr("PrjProScopeStdId")
                            row("PrjMaId") = prjNu
                            row("CorMaId") = woId
                            ALVARIAValues(row, True)
                            ' UpdatePrjScopes runs after every row rather than once at the end.
                            ' Each id is therefore taken after the previous row has been passed
                            ' on.
                            row("PrjProScopeId") = GetMaxValue("prjproscopes", "PrjProScopeId", 10000)
                            dtPrjProScopes.Rows.Add(row)
                            UpdatePrjScopes()
                        Next
                    Finally
                        .EndUpdate()
                        StopWaitForm()
                    End Try
                End With
            End If
        End Using
    End Sub

    Private Sub dgvPrjScopes_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvPrjScopes.FocusedRowChanged
        ' Keeps curScopeType matched to the focused scope row, so later numbering uses that row's
        ' type.
        curScopeType = dgvPrjScopes.GetFocusedRowCellValue(colPrjProScopeType)
    End Sub

    ''' <summary>
    ''' On the new-item row, a change of scope type sets a fresh PrjProScopeNu for that type. For
    ''' existing rows, filter-row edits are ignored and a missing focused row only produces a
    ''' message.
    ''' </summary>
    Private Sub dgvPrjScopes_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvPrjScopes.CellValueChanged
        Dim view As GridView = CType(sender, GridView)
        If view.IsNewItemRow(view.FocusedRowHandle) Then
            Dim row As DataRow = dgvPrjScopes.GetDataRow(e.RowHandle)
            Select Case e.Column.Name
                Case colPrjProScopeType.Name
                    curScopeType = e.Value
                    row("PrjProScopeNu") = NextScopeNumber(dtPrjProScopes, "PrjProScopeNu", curScopeType, "PrjProScopeType")
                    ' The row is committed only when the changed handle is not the new-item row.
                    ' While the user is still filling the new-item row, it stays open for more
                    ' input.
                    If view.IsNewItemRow(e.RowHandle) Then Exit Select
                    view.UpdateCurrentRow()
            End Select
        Else
            If view.IsFilterRow(view.FocusedRowHandle) Then Exit Sub
            If IsNothing(view.GetFocusedDataRow) Then
                XtraMessageBox.Show("No row is selected, please select a grid row and try again.", "Project Scopes")
                Exit Sub
            End If
        End If
        Dim scopeRow As DataRow = dgvPrjScopes.GetDataRow(e.RowHandle)
        If IsNothing(scopeRow) Then Exit Sub

    End Sub

    Private Sub btnProposalFolder_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProposalFolder.ItemClick
        PostAndUpdateCurrentRows()
        ' Posts pending edits, then opens the proposal folder for this project.
        modPrirolio.GoToFolder(ProposalDirectory, prjDirectory, prjNu)
    End Sub

    Private Sub grcProposals_Leave(sender As Object, e As EventArgs) Handles grcProposals.Leave
    End Sub

    Private Sub dgvProposals_LostFocus(sender As Object, e As EventArgs) Handles dgvProposals.LostFocus
    End Sub

    Private Sub dgvPrjScopes_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvPrjScopes.RowUpdated
        ' Every committed edit to a scope row goes straight to UpdatePrjScopes.
        UpdatePrjScopes()
    End Sub

    Private Sub dgvPrjScopes_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvPrjScopes.RowDeleted
        ' Deleted scope rows are passed to UpdatePrjScopes at once, the same way as edits.
        UpdatePrjScopes()
    End Sub

    Private Sub grcPrjScopes_Click(sender As Object, e As EventArgs) Handles grcPrjScopes.Click
    End Sub

    Private Sub btnUploadScopeImage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUploadScopeImage.ItemClick
        ' ValidateGridRow must pass before the focused scope row is used. The uploaded file is
        ' stored in the row's PrjProScopeImage column.
        If modDevGrid.ValidateGridRow(dgvPrjScopes, "Upload Image", True) = False Then Exit Sub
        Dim dr As DataRow = dgvPrjScopes.GetFocusedDataRow()
        modDocuments.UploadFile(dr, "Image", "PrjProScopeImage", "")
        UpdatePrjScopes()
    End Sub

    Private Sub btnDeleteScope_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDeleteScope.ItemClick
        ' Deletion raises dgvPrjScopes_RowDeleted, which passes the change on.
        dgvPrjScopes.DeleteSelectedRows()
    End Sub

    Private Sub btnViewImage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewImage.ItemClick
        ' Shows the scope's DocMaBlob, the full-size copy kept by the paste action, in
        ' frmImageEdit. A row with no blob only gets a message.
        If modDevGrid.ValidateGridRow(dgvPrjScopes, "View Image", True) = False Then Exit Sub
        Dim dr As DataRow = dgvPrjScopes.GetFocusedDataRow()
        If IsDBNull(dr("DocMaBlob")) Then
            XtraMessageBox.Show("No image assigned to this scope", "View Image")
            Exit Sub
        End If

        Try
            Using frm As New frmImageEdit
                frm.dr = dr
                Dim imageBytes As Byte() = CType(dr("DocMaBlob"), Byte())

                ' Image.FromStream needs its stream open for as long as the image is used, so the
                ' stream and image are disposed only after the dialog closes. Clearing
                ' picEditor.Image first keeps the control from holding a disposed image.
                Using streamBitmap As New MemoryStream(imageBytes)
                    Using loadedImage As Image = Image.FromStream(streamBitmap)
                        frm.picEditor.Image = loadedImage

                        frm.Text = prjNu & " " & dr("PrjProScopeDe")
                        frm.Tag = dr("PrjProScopeId")
                        frm.ShowDialog()
                        frm.picEditor.Image = Nothing
                    End Using
                End Using
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Unable to open image: " & ex.Message, "View Image")
        End Try

    End Sub

    Private Sub dgvPrjScopes_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles dgvPrjScopes.PopupMenuShowing
        ' Column header menus are left alone. For any other menu on the scopes grid, popScopes is
        ' shown at the cursor.
        If e.MenuType = GridMenuType.Column Then Exit Sub
        popScopes.ShowPopup(MousePosition)
        Exit Sub

    End Sub

    Private Sub dgvProposals_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles dgvProposals.PopupMenuShowing
        ' Column header menus are left alone. For any other menu on the proposals grid,
        ' popProposals is shown at the cursor.
        If e.MenuType = GridMenuType.Column Then Exit Sub
        popProposals.ShowPopup(MousePosition)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Keeps two copies of the clipboard image: the original bytes in DocMaBlob and a copy at most
    ''' 672 pixels wide in PrjProScopeImage. If the clipboard holds no image, an exception is raised
    ''' before PrjProScopeImage is set and the catch shows the message.
    ''' </summary>
    Private Sub btnPasteImage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPasteImage.ItemClick
        If modDevGrid.ValidateGridRow(dgvPrjScopes, "Upload Image", True) = False Then Exit Sub

        Dim dr As DataRow = dgvPrjScopes.GetFocusedDataRow()

        Try
            Dim buffer As Byte()
            Dim Img As Image = Clipboard.GetImage
            Dim imgConvert As New ImageConverter
            buffer = imgConvert.ConvertTo(Img, GetType(Byte()))
            dr("DocMaBlob") = buffer ' store in document record
            ' Example: an image 1344 pixels wide is resized to 672 before it is stored for the
            ' scope. An image 672 or narrower is stored with the same bytes as DocMaBlob.
            If Img.Width > 672 Then
                Dim newImg As Image
                newImg = modDocuments.ResizeImageWidth(Img, 672)
                buffer = imgConvert.ConvertTo(newImg, GetType(Byte()))
            End If
            dr("PrjProScopeImage") = buffer ' save resized or copy
            UpdatePrjScopes()
        Catch ex As Exception
            XtraMessageBox.Show("Could not paste image, try again", "Paste Image")
        End Try

    End Sub

    Private Sub btnSaveAndClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveAndClose.ItemClick
        ' Pending grid edits are posted before the form closes.
        PostAndUpdateCurrentRows()
        Me.Close()
    End Sub

    Private Sub btnAddAllPayItems_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddAllPayItems.ItemClick
        PostAndUpdateCurrentRows()
        ' Only when proposal item pricing is on does it sync items for the project and refill
        ' dtProposalItems.
        If ProposalItemPricing Then  'Proposal Item Pricing is enabled so run proposal items
            CaltaBex.clsCostModel.ExecuteSyncProposalItems(prjNu)
            FillDatatable(dtProposalItems, taProposalItems, True)  'fill Proposal Items in case we are going to preview the report
        End If
    End Sub

    ''' <summary>
    ''' Keeps ItemPrice, ItemQty and ItemTotal consistent, rounded to 8 places. With ItemQty 4,
    ''' setting price 12.5 gives total 50, and setting total 30 gives price 7.5. With ItemCostUnit
    ''' 10 and markup 2, price becomes 12 and total becomes 48.
    ''' </summary>
    Private Sub dgvProposalItems_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvProposalItems.CellValueChanged
        Dim view As GridView = CType(sender, GridView)
        Dim row As DataRow = dgvProposalItems.GetDataRow(e.RowHandle)
        Dim qty As Decimal = row("ItemQty")
        Dim itemCost As Decimal
        Select Case e.Column.Name
            Case colItemPrice.Name
                itemCost = row("ItemPrice")
                row("ItemTotal") = Math.Round(qty * itemCost, 8)
            Case colItemTotal.Name
                Dim itemTotal As Decimal = row("ItemTotal")
                ' When the quantity is zero, a new total leaves the price unchanged, which avoids
                ' dividing by zero.
                If qty = 0 Then
                    'nothing
                Else
                    itemCost = Math.Round(itemTotal / qty, 8)
                    row("ItemPrice") = itemCost
                End If
            Case colMarkupUnit.Name
                Dim unitCost As Decimal = 0D
                ' A null unit cost counts as 0, so the price equals the markup.
                If Not IsDBNull(row("ItemCostUnit")) Then unitCost = Convert.ToDecimal(row("ItemCostUnit"))
                Dim markup As Decimal = CDec(e.Value)
                Dim price As Decimal = unitCost + markup
                row("ItemPrice") = price
                row("ItemTotal") = Math.Round(qty * price, 8)
        End Select

        ' Committing the row raises dgvProposalItems_RowUpdated, which runs UpdateProposalItems
        ' and the resync. The history entry records the column's old and new values, together with
        ' the contact name shown on the focused proposal.
        view.UpdateCurrentRow()
        Dim pRowHandle As Integer = dgvProposals.FocusedRowHandle
        Dim cnName As String = dgvProposals.GetRowCellDisplayText(pRowHandle, colAddCoCnId.FieldName)
        AddEventHistory("Proposal Item Updated", e.Column.Caption & " on " & row("CmoPayDe") & " for: " & cnName, "Proposal Item", row("ItemId"), prjNu, e.OldValue, e.Value, False)

    End Sub

    ''' <summary>
    ''' The order matters. Item changes are passed on first, then the project's items are synced,
    ''' then both tables are refilled so the grids show the synced values.
    ''' </summary>
    Private Sub dgvProposalItems_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvProposalItems.RowUpdated
        UpdateProposalItems()
        CaltaBex.clsCostModel.ExecuteSyncProposalItems(prjNu)
        FillDatatable(dtProposalItems, taProposalItems, False)
        FillDatatable(DT_PrjProCn, TA_PrjProCn, False)
    End Sub

    Private Sub frmProposals_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        OnFormActivated()
    End Sub

    ''' <summary>
    ''' The first activation, during loading, only sets formLoaded, so load-time change events do
    ''' not trigger a sync. Each later activation resyncs proposal items when pricing is on and
    ''' reloads the contacts and scopes tables.
    ''' </summary>
    Public Sub OnFormActivated()
        If Not formLoaded Then 'fix change events on forms initially loading
            formLoaded = True
            Return
        End If
        If ProposalItemPricing Then  'Proposal Item Pricing is enabled so run proposal items
            CaltaBex.clsCostModel.ExecuteSyncProposalItems(prjNu)
            FillDatatable(dtProposalItems, taProposalItems, False)
        End If
        FillDatatable(DT_PrjProCn, TA_PrjProCn, False)
        FillDatatable(dtPrjProScopes, taPrjProScopes, False)
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        ' Does the same reload as a later activation, with no formLoaded check, and passes True to
        ' FillDatatable.
        If ProposalItemPricing Then  'Proposal Item Pricing is enabled so run proposal items
            CaltaBex.clsCostModel.ExecuteSyncProposalItems(prjNu)
            FillDatatable(dtProposalItems, taProposalItems, True)
        End If
        FillDatatable(DT_PrjProCn, TA_PrjProCn, True)
        FillDatatable(dtPrjProScopes, taPrjProScopes, True)
    End Sub

    ''' <summary>
    ''' Lists the project's type-1 pay items for the current estimate that the focused proposal does
    ''' not yet have. The LEFT JOIN with ItemId IS NULL leaves out linked items. Each row the user
    ''' selects becomes a new proposal_items row.
    ''' </summary>
    Private Sub btnSelectPayItems_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelectPayItems.ItemClick
        Dim proposalId As Integer = dgvProposals.GetFocusedRowCellValue(colPrjProCnId)
        Dim componentTable As New DataTable

        Using diag As New diaGrid
            Dim sql As String = "SELECT pay.CmoPayId, pay.CmoPayNo,pay.CmoPayDe, pay.CmoPayQt,pay.CmoPayUm, pay.CmoPayUp,pay.CmoPayNotes
                    FROM cmopayma pay
                    LEFT JOIN proposal_items pi ON pay.CmoPayId = pi.PayItemId AND pi.ProposalId=" & proposalId & "
                    WHERE pay.PrjMaId=" & prjNu & " AND pay.CorMaId=" & woId & " AND pay.PayItemType=1 AND pi.ItemId IS NULL ORDER BY pay.CmoPayNo"
            ' This local dtProposalItems hides the form field only inside the Using block. The
            ' field is refilled after the dialog.
            Dim dtProposalItems As New DataTable
            Dim dataAdapter As New MySqlDataAdapter
            Dim gridWidth As Integer = 0

            CaltaBex.modPrirolio.LoadDataTable(dtProposalItems, dataAdapter, sql, True)
            With diag
                .grcDialog.DataSource = dtProposalItems
                .dgvGrid.PopulateColumns()
                .dgvGrid.OptionsSelection.MultiSelect = True
                .dgvGrid.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
                .dgvGrid.OptionsBehavior.Editable = False

                .dgvGrid.Columns("CmoPayId").Visible = False
                With .dgvGrid.Columns("CmoPayNo")
                    .Caption = "Item No."
                    .Width = 100
                    gridWidth += .Width
                End With
                With .dgvGrid.Columns("CmoPayDe")
                    .Caption = "Description"
                    .Width = 300
                    gridWidth += .Width
                End With
                With .dgvGrid.Columns("CmoPayQt")
                    .Caption = "Quantity"
                    .Width = 175
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    .DisplayFormat.FormatString = "n2"
                    gridWidth += .Width
                End With
                With .dgvGrid.Columns("CmoPayUp")
                    .Caption = "Unit Price"
                    .Width = 175
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    .DisplayFormat.FormatString = "c2"
                    gridWidth += .Width
                End With
                With .dgvGrid.Columns("CmoPayUm")
                    .Caption = "UM"
                    .Width = 100
                    gridWidth += .Width
                End With
                With .dgvGrid.Columns("CmoPayNotes")
                    .Caption = "Notes"
                    .Width = 300
                    gridWidth += .Width
                End With
                ' The dialog width is the sum of the shown column widths, 100+300+175+175+100+300
                ' = 1150, plus 50, which gives 1200.
                .Width = gridWidth + 50
                .ShowDialog()
                If .DialogResult = DialogResult.OK Then
                    With .dgvGrid
                        ' Clone copies only the columns. ImportRow then adds each selected
                        ' non-group row. On cancel, componentTable stays empty, so no rows are
                        ' added, but the update and resync below still run.
                        componentTable = dtProposalItems.Clone

                        Dim selection() As Integer = .GetSelectedRows

                        For v = 0 To selection.Length - 1
                            Dim rowHandle As Integer = selection(v)
                            If rowHandle >= 0 Then ' does not count group rows
                                Dim dr As DataRow = .GetDataRow(rowHandle)
                                componentTable.ImportRow(dr)
                            End If
                        Next v

                    End With
                End If
            End With
        End Using

        Dim dt As New DataTable
        Dim ta As New MySqlDataAdapter
        Dim prosalItemSql As String = "SELECT * FROM proposal_items WHERE ProposalId=" & proposalId
        ' Loading the proposal's existing items gives dt the proposal_items schema and an adapter
        ' for writing the new rows.
        modPrirolio.LoadDataTable(dt, ta, prosalItemSql, True)
        For Each dr As DataRow In componentTable.Rows
            Dim row As DataRow = dt.NewRow()
            row("ProposalId") = proposalId
            row("PayItemId") = dr("CmoPayId")
            row("ProjectId") = prjNu
            ' An estimate id of 0 is stored as NULL.
            row("EstimateId") = If(woId = 0, DBNull.Value, woId)
            row("ItemPrice") = dr("CmoPayUp")
            row("ItemQty") = dr("CmoPayQt")
            ALVARIAValues(row, True)
            dt.Rows.Add(row)
        Next

        ' The new rows go to UpdateDatatable with the adapter that loaded dt. The sync and refills
        ' then bring the grids up to date.
        UpdateDatatable(dt, ta, "")

        Dim clsCostModel As New ClsPrjCmo
        CaltaBex.clsCostModel.ExecuteSyncProposalItems(prjNu)
        FillDatatable(dtProposalItems, taProposalItems, False)
        FillDatatable(DT_PrjProCn, TA_PrjProCn, False)
    End Sub

    Private Sub dgvProposalItems_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvProposalItems.RowDeleted
        ' A deleted item follows the same chain as an edited one: pass the change on, sync, then
        ' refill both tables.
        UpdateProposalItems()
        CaltaBex.clsCostModel.ExecuteSyncProposalItems(prjNu)
        FillDatatable(dtProposalItems, taProposalItems, False)
        FillDatatable(DT_PrjProCn, TA_PrjProCn, False)
    End Sub

    Private Sub btnDeleteProposalItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDeleteProposalItem.ItemClick
        dgvProposalItems.DeleteSelectedRows()
    End Sub

    Private Sub btnSaveAndSubmit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveAndSubmit.ItemClick
        Dim phase As Integer
        ' If the setting is missing or not a whole number, TryParse leaves phase at 0 and that
        ' value is still passed on.
        Integer.TryParse(modPrirolio.GetInstanceSetting("Project Submit Status"), phase)
        modProjects.UpdateProjectPhaseStatus(prjNu, phase)
        Me.Close()
    End Sub

    Private Sub btnCall_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCall.ItemClick
        Try
            ' A missing contact or phone makes this throw. The catch below shows the error, and
            ' neither a call nor a log entry is made.
            Dim cnRow As DataRow = DropDowns.dtAddCoCnInfo.Rows.Find(dgvProposals.GetFocusedRowCellValue(colAddCoCnId))
            Dim phone As String = cnRow("AddCnPhMob").ToString
            Dim cnName As String = cnRow("addCnFnLn").ToString

            ' Only the "Zoom" setting starts a call, as a zoomphonecall link with +1 before the
            ' mobile number. For any other setting no call starts, but the history entry is still
            ' written.
            Select Case GetUserSetting("VOIP Service")
                Case "Zoom"
                    Dim psi As New ProcessStartInfo
                    psi.FileName = "zoomphonecall://+1" & phone
                    psi.UseShellExecute = True
                    Process.Start(psi)
            End Select
            AddEventHistory("Phone Call Initiated", "Phone call initiated to " & cnName & " for proposal: " & GetPrjDesc(dgvProposals.GetFocusedRowCellValue(colPrjMaId), False), "Proposal", dgvProposals.GetFocusedRowCellValue(colPrjProCnId), prjNu, "", "", True)
        Catch ex As Exception
            XtraMessageBox.Show("Unable to start call: " & ex.Message, "Call")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the PDF name from the "Proposal File Name Pattern" setting or a default pattern. Each
    ''' {Key} token is replaced by its cleaned value. Example: "{Proposal} - {Project}_{Unknown}"
    ''' with "Bid" and "Main/St" gives "Bid - Main_St_". Separators collapse to "Bid_Main_St_", the
    ''' trailing underscore is trimmed, and the result is "Bid_Main_St.pdf".
    ''' </summary>
    Public Function BuildPdfFileName(proposalDesc As String, companyAbb As String, projectDesc As String, propCompanyAbb As String) As String
        Dim template As String = GetInstanceSetting("Proposal File Name Pattern")
        If String.IsNullOrWhiteSpace(template) Then
            template = "{Proposal}_{Company}_{Project}_{Date:yyyyMMdd_HHmmss}_{PropCompany}"
        End If

        Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
                {"Proposal", CleanFilePart(proposalDesc)},
                {"Company", CleanFilePart(companyAbb)},
                {"Project", CleanFilePart(projectDesc)},
                {"PropCompany", CleanFilePart(propCompanyAbb)}
            }

        Dim fileName = Regex.Replace(template, "\{(.*?)\}",
            Function(m As Match) As String
                Dim token As String = m.Groups(1).Value
                Dim parts As String() = token.Split(":"c)
                Dim key As String = parts(0).Trim()
                ' A Date token needs exactly one colon. "{Date}" alone, or a format that contains
                ' a colon such as "HH:mm", does not match here and falls through to an empty
                ' string.
                If parts.Length = 2 AndAlso key.Equals("Date", StringComparison.OrdinalIgnoreCase) Then
                    Dim d As Date = System.DateTime.Now
                    Dim fmt As String = parts(1).Trim()
                    Return d.ToString(fmt)
                End If
                Dim value As String = Nothing
                ' Keys match without regard to case. Unknown keys become empty strings.
                If values.TryGetValue(key, value) Then
                    Return value
                End If
                Return ""
            End Function)
        ' Any run of two or more underscores, spaces or hyphens becomes one underscore, so empty
        ' tokens do not leave gaps. Separators are then trimmed from both ends.
        fileName = Regex.Replace(fileName, "[_ -]{2,}", "_")
        fileName = fileName.Trim("_"c, "-"c, " "c)

        If String.IsNullOrWhiteSpace(fileName) Then
            ' If every token was empty, the name is "export.pdf".
            fileName = "export"
        End If

        Return fileName & ".pdf"

    End Function

    ''' <summary>
    ''' Returns "" for null or blank input. Otherwise it replaces each character not allowed in file
    ''' names on this system with an underscore and trims surrounding whitespace.
    ''' </summary>
    Friend Shared Function CleanFilePart(value As String) As String
        If String.IsNullOrWhiteSpace(value) Then Return ""
        For Each c In IO.Path.GetInvalidFileNameChars()
            value = value.Replace(c, "_"c)
        Next
        Return value.Trim()
    End Function

End Class
