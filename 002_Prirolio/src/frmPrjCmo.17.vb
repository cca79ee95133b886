' Handles ribbon commands and grid events on the project cost form. These cover un-awarding vendor
' quotes, validating edits in the cost item and resource grids, attaching documents to pay items,
' and switching defaults and display options. Every GotFocus handler stores its view in
' ActiveGridView, and the document commands and CommitCellChanges calls later read it to find the
' target row. Un-awarding a quote climbs from the focused grid to the quote header and RFQ header
' rows, clears award data according to the RFQ entity type, recalculates the project master and
' reports the change in PrjMaTotCost. Phase and source choices are written to
' DataColumn.DefaultValue on clsCostModel tables, so they only affect rows added afterward.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports CaltaBex

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Un-awards the quote behind the focused grid row and reports how much the project total
    ''' moved. For example, 120,000 before and 112,500 after is reported as a currency value of
    ''' -7,500.
    ''' </summary>
    Private Sub btnUnAwardQuotes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUnAwardQuotes.ItemClick

        ' Read before any quote or cost row is touched, so that it serves as the baseline for the
        ' difference computed after recalculation.
        Dim prjMaTotCost As Decimal = clsCostModel.DR_PrjInfo("PrjMaTotCost")
        Dim grvFocus As GridView = grcQuotes.FocusedView
        If IsNothing(grvFocus.GetFocusedRow) Then
            XtraMessageBox.Show("Please Select a row.")
            Exit Sub
        End If

        Dim dr As DataRow = Nothing
        Dim drRfqMaCn As DataRow = Nothing
        Dim grvRfqMa As GridView

        ' The focused view decides how the quote header (rfqmacn) row is reached. In the quote
        ' header grid it is the focused row itself. In the two detail grids it is the parent
        ' view's row at SourceRowHandle, which is the master row that owns the detail. The RFQ
        ' header is then its parent through rfqma_rfqmacn.
        Select Case grvFocus.Name
            Case dgvRfqMa.Name
                XtraMessageBox.Show("Please Select a Vendor And Try again.")
                Exit Sub
            Case dgvRfqMaCn.Name
                grvRfqMa = grvFocus
                drRfqMaCn = grvRfqMa.GetFocusedDataRow ' quote header row
                dr = drRfqMaCn.GetParentRow("rfqma_rfqmacn") ' rfq header
            Case dgvQteMa.Name
                grvRfqMa = grvFocus.ParentView
                drRfqMaCn = grvRfqMa.GetDataRow(grvFocus.SourceRowHandle) ' quote header row  (question is - why rfqmacn? why not qtema?)
                dr = drRfqMaCn.GetParentRow("rfqma_rfqmacn") ' rfq header rows
            Case dgvQteMaPay.Name  ' this is quote item grid ... maybe should rename to QteItem
                grvRfqMa = grvFocus.ParentView
                drRfqMaCn = grvRfqMa.GetDataRow(grvFocus.SourceRowHandle) ' quote header row
                dr = drRfqMaCn.GetParentRow("rfqma_rfqmacn") ' rfq header
        End Select
        ' Nothing has been changed yet and no wait form is open, so exiting here leaves the model
        ' as it was.
        If drRfqMaCn("RfqQteAward") = "0" Then
            XtraMessageBox.Show("Quote Not awarded, select an awarded Quote And try again.")
            Exit Sub
        End If

        ' Closed only after recalculation below; every early exit above happens before this point.
        StartWaitForm("Prirolio", "Loading...")
        ' RfqEntityId selects how the award is undone. Values 1 and 2 go through the quote item
        ' relation rfqmacn_qtemapay, and 3 uses rfqmacn_qtema plus UnAwardResourceQuote. Any other
        ' value skips straight to recalculation.
        Select Case dr("RfqEntityId")
            Case 1
                UnAwardQuotes(dr, drRfqMaCn, "rfqmacn_qtemapay")
            Case 2
                UnAwardQuotes(dr, drRfqMaCn, "rfqmacn_qtemapay")
                ' GetChildRows returns an array, so deleting a row inside this loop does not
                ' disturb the iteration. Item type "1" resets a pay item in DT_CmoPayMa and "2"
                ' resets a cost item in DT_CmoCosMa, both located by CmoResLiId.
                For Each row As DataRow In drRfqMaCn.GetChildRows("rfqmacn_qtemapay")
                    Select Case row("QteItemType")
                        Case "1" 'equipment
                            Dim qteItemType As String = row("QteItemType")
                            Dim resLiId As Integer = row("CmoResLiId")
                            Dim qteMaUp As Decimal = row("QteMaUp")
                            Dim qteMaTot As Decimal = row("QteMaTot")
                            Dim addCoCnId As Integer = row("AddCoCnId")
                            ' The award flag is cleared and UpdatePayCostQuotes runs before the
                            ' pay item lookup, so this happens even when no pay item is found.
                            row("QteAward") = False
                            clsCostModel.UpdatePayCostQuotes()

                            ' Rows.Find works on the table's primary key. When no pay item has
                            ' this id, the quote item is deleted, UpdatePayCostQuotes runs again
                            ' to include the deletion, and the loop skips the rest of this row.
                            Dim drCmoEq As DataRow = clsCostModel.DT_CmoPayMa.Rows.Find(resLiId)
                            If IsNothing(drCmoEq) Then
                                row.Delete()
                                clsCostModel.UpdatePayCostQuotes()
                                Continue For
                            End If
                            ' Every quote-derived cost column is set to 0, the RFQ link becomes
                            ' DBNull, and CmoPayCostSource is set to 1, so the pay item keeps no
                            ' value from this quote.
                            drCmoEq("CmoPayCostQuoteMatUp") = 0
                            drCmoEq("CmoPayCostQuoteMatTot") = 0
                            drCmoEq("CmoPayCostQuoteSubUp") = 0
                            drCmoEq("CmoPayCostQuoteSubTot") = 0
                            drCmoEq("CmoPayCostQuoteUp") = 0
                            drCmoEq("CmoPayCostQuote") = 0
                            drCmoEq("CmoPayCostUp") = 0
                            drCmoEq("CmoPayCostTot") = 0
                            drCmoEq("CmoPayCostMat") = 0
                            drCmoEq("CmoPayCostSub") = 0
                            drCmoEq("RfqCnId") = DBNull.Value
                            drCmoEq("CmoPayCostSource") = 1
                        Case "2"
                            Dim resLiId As Integer = row("CmoResLiId")
                            Dim qteMaUp As Decimal = row("QteMaUp")
                            Dim qteMaTot As Decimal = row("QteMaTot")
                            Dim addCoCnId As Integer = row("AddCoCnId")
                            row("QteAward") = False
                            clsCostModel.UpdatePayCostQuotes()

                            ' Same pattern as the equipment branch, but the lookup targets the
                            ' cost item table by the same CmoResLiId key.
                            Dim drCmoEq As DataRow = clsCostModel.DT_CmoCosMa.Rows.Find(resLiId)
                            If IsNothing(drCmoEq) Then
                                row.Delete()
                                clsCostModel.UpdatePayCostQuotes()
                                Continue For
                            End If
                            ' Resets the cost item's quote, material and subcontract columns,
                            ' clears RfqCnId and sets CmoCosSource to 1.
                            drCmoEq("CmoCostQuoteMatUp") = 0
                            drCmoEq("CmoCostQuoteMatTot") = 0
                            drCmoEq("CmoCosQuoteUp") = 0
                            drCmoEq("CmoCosQuote") = 0
                            drCmoEq("CmoCosResMat") = 0
                            drCmoEq("CmoCosResSub") = 0
                            drCmoEq("RfqCnId") = DBNull.Value
                            drCmoEq("CmoCosSource") = 1
                            Dim drPayMa As DataRow = drCmoEq.GetParentRow("cmopayma_cmocosma")
                    End Select
                    ' Reached for every item row except those deleted above. For item types other
                    ' than "1" and "2", this is the only change made.
                    row("QteAward") = False
                Next
            ' Entity 3 clears the award through the rfqmacn_qtema relation, then passes the quote
            ' header to UnAwardResourceQuote for the resource-level data.
            Case 3
                UnAwardQuotes(dr, drRfqMaCn, "rfqmacn_qtema")
                UnAwardResourceQuote(drRfqMaCn, clsCostModel)
        End Select

        ' Recalculates the totals so that PrjMaTotCost reflects the cleared quotes. The difference
        ' is new minus old, so a reduction shows as negative.
        clsCostModel.CalcPrjMaster(False, "", False)
        Dim existingCost As Decimal = clsCostModel.DR_PrjInfo("PrjMaTotCost")
        Dim difference = existingCost - prjMaTotCost
        StopWaitForm()
        XtraMessageBox.Show("Project cost was adjusted by " & difference.ToString("c"), "Quote Award", MessageBoxButtons.OK)
    End Sub

    ''' <summary>
    ''' When a value fails validation, supplies a default message if none was set and shows it in a
    ''' window captioned "Input Error". HideEditor then closes the editor and discards the rejected
    ''' value.
    ''' </summary>
    Private Sub dgvCmoCosMa_InvalidValueException(sender As Object, e As InvalidValueExceptionEventArgs) _
            Handles dgvCmoCosMa.InvalidValueException
        Dim grv As ColumnView = CType(sender, ColumnView)
        Dim grvParent As ColumnView = CType(grv.ParentView, ColumnView)

        If grv Is Nothing Then Exit Sub

        If e.ErrorText = "" Then
            e.ErrorText = "Incorrect Entry for this column, please try again."
        End If

        e.ExceptionMode = ExceptionMode.DisplayError
        e.WindowCaption = "Input Error"
        grv.HideEditor()

    End Sub

    ''' <summary>
    ''' Validates edits in the cost item grid. The parent pay item's lock flag, reached through
    ''' cmopayma_cmocosma, is checked first: a locked pay item invalidates any edit. The column
    ''' rules below can only add failures, because nothing sets e.Valid back to True.
    ''' </summary>
    Private Sub dgvCmoCosMa_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) _
            Handles dgvCmoCosMa.ValidatingEditor
        Dim grv As ColumnView = TryCast(sender, ColumnView)

        Dim drCmoCosMa As DataRow = grv.GetFocusedDataRow
        Dim drParent As DataRow = drCmoCosMa.GetParentRow("cmopayma_cmocosma")
        Dim payLockUp As Integer = NzInt(drParent(colCmoPayUpLock.FieldName))


        'active editor's column corresponds to the focused cell
        Dim column As GridColumn = If(TryCast(e, EditFormValidateEditorEventArgs)?.Column, grv.FocusedColumn)

        If payLockUp = "1" Then
            e.ErrorText = "Pay Item Is Locked, unlock And try again."
            e.Valid = False
        End If

        ' Description must be neither null nor empty. The unit text must also be shorter than 5
        ' characters. Unit price and total cannot be edited when the row's CmoPayType is 3.
        Select Case column.Name

            Case colCmoCosMaDe.Name
                If IsDBNull(e.Value) Then
                    e.Valid = False
                End If
                If e.Value = "" Then
                    e.Valid = False
                End If
            Case colCmoCosMaQ1Um.Name
                If IsDBNull(e.Value) Then
                    e.Valid = False
                End If
                If e.Value = "" Then
                    e.Valid = False
                End If
                ' Length check on the unit text: "each" (4 characters) passes, while "units" (5
                ' characters) fails.
                If Not e.Value.ToString.Length < 5 Then
                    e.Valid = False
                End If
            Case colCmoPayUp.Name
                If grv.GetFocusedDataRow("CmoPayType") = 3 Then
                    e.Valid = False
                End If
            Case colCmoPayTot.Name
                If grv.GetFocusedDataRow("CmoPayType") = 3 Then
                    e.Valid = False
                End If
            Case colCmoCosMaQ1.Name
                ' A null project quantity link allows the quantity edit, although the lock check
                ' above still applies. Any linked value rejects the edit with the message below.
                If IsDBNull(grv.GetFocusedRowCellValue(colPrjQuantity_Cost)) Then
                    Exit Sub
                Else
                    e.Valid = False
                    e.ErrorText = "Work Task is related to a Prj Quantity, Quantity can't be updated!"
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Validates edits in the resource grid with three checks in order. First, rate edits on
    ''' equipment rows (CmoResMaTy 200) are refused with a message pointing to the equipment form.
    ''' Second, any edit under a locked pay item is refused. Third, changing the quote link of an
    ''' awarded resource is refused.
    ''' </summary>
    Private Sub dgvCmoResMa_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) _
            Handles dgvCmoResMa.ValidatingEditor

        Dim grv As ColumnView = TryCast(sender, ColumnView)
        Dim drCmoResMa As DataRow = grv.GetDataRow(grv.FocusedRowHandle)
        If drCmoResMa Is Nothing Then Exit Sub

        'active editor's column corresponds to the focused cell
        Dim column As GridColumn = If(TryCast(e, EditFormValidateEditorEventArgs)?.Column, grv.FocusedColumn)

        If column Is Nothing Then Exit Sub

        If column.FieldName = colCmoResRate.FieldName Then

            If Not IsDBNull(drCmoResMa("CmoResMaTy")) Then
                If Convert.ToInt32(drCmoResMa("CmoResMaTy")) = 200 Then
                    e.Valid = False
                    ' An empty ErrorText, together with the NoAction mode set in the
                    ' InvalidValueException handler, keeps the grid from showing its own error.
                    ' CancelUpdateCurrentRow reverts the row's pending changes.
                    e.ErrorText = String.Empty
                    grv.HideEditor()
                    grv.CancelUpdateCurrentRow()
                    XtraMessageBox.Show("Equipment rates must be changed from the Equipment Edit form.",
                                        "Resource Update",
                                        MessageBoxButtons.OK,
                                        MessageBoxIcon.Information)
                    Exit Sub
                End If
            End If

        End If

        Dim drParentCmoCos As DataRow = drCmoResMa.GetParentRow("cmocosma_cmoresma")
        ' Walks up to the grandparent pay item through cmocosma_cmoresma and cmopayma_cmocosma.
        ' The null-conditional leaves this Nothing when there is no cost item parent, and the lock
        ' check then fails quietly.
        Dim drParentPayMa As DataRow = drParentCmoCos?.GetParentRow("cmopayma_cmocosma")

        ' The lock only counts when it is non-null and equals 1. A DBNull lock lets the edit
        ' continue to the quote link check.
        If drParentPayMa IsNot Nothing AndAlso
           Not IsDBNull(drParentPayMa(colCmoPayUpLock.FieldName)) AndAlso
           Convert.ToInt32(drParentPayMa(colCmoPayUpLock.FieldName)) = 1 Then

            e.Valid = False
            e.ErrorText = String.Empty
            grv.HideEditor()
            grv.CancelUpdateCurrentRow()

            Exit Sub
        Else
            If column.Name = colRfqMaCnId_CmoRes.Name Then
                ' The award state is read from the grid cell of the focused row. DBNull counts as
                ' not awarded, so the edit is allowed.
                Dim awarded As Object = grv.GetRowCellValue(grv.FocusedRowHandle, colQteAward_Resource)

                If Not IsDBNull(awarded) AndAlso Convert.ToBoolean(awarded) = True Then
                    e.Valid = False
                    e.ErrorText = String.Empty
                    grv.HideEditor()
                    grv.CancelUpdateCurrentRow()
                Else
                End If
            Else

            End If

        End If

    End Sub

    Private Sub dgvCmoResMa_InvalidValueException(sender As Object, e As InvalidValueExceptionEventArgs) _
            Handles dgvCmoResMa.InvalidValueException

        ' With NoAction, the rejections made in the resource ValidatingEditor handler show no grid
        ' error dialog; the equipment message box is the only feedback.
        e.ExceptionMode = ExceptionMode.NoAction
    End Sub

    ''' <summary>
    ''' Each GotFocus handler below records the view that received focus. The attachment, camera and
    ''' document commands depend on this value to choose their target row.
    ''' </summary>
    Private Sub dgvCmoCosMa_GotFocus(sender As Object, e As EventArgs) Handles dgvCmoCosMa.GotFocus
        ActiveGridView = sender
    End Sub

    Private Sub dgvCmoResMa_GotFocus(sender As Object, e As EventArgs) Handles dgvCmoResMa.GotFocus
        ActiveGridView = sender
    End Sub

    Private Sub dgvPrjPhases_GotFocus(sender As Object, e As EventArgs) Handles dgvPrjPhases.GotFocus
        ActiveGridView = sender
    End Sub

    Private Sub dgvQteMa_GotFocus(sender As Object, e As EventArgs) Handles dgvQteMa.GotFocus
        ActiveGridView = sender
    End Sub

    Private Sub dgvQteMaPay_GotFocus(sender As Object, e As EventArgs) Handles dgvQteMaPay.GotFocus
        ActiveGridView = sender
    End Sub
    Private Sub dgvRfqMa_GotFocus(sender As Object, e As EventArgs) Handles dgvRfqMa.GotFocus
        ActiveGridView = sender
    End Sub
    Private Sub dgvRfqMaAtt_GotFocus(sender As Object, e As EventArgs) Handles dgvRfqMaAtt.GotFocus
        ActiveGridView = sender
    End Sub


    Private Sub dgvRfqMaCn_GotFocus(sender As Object, e As EventArgs) Handles dgvRfqMaCn.GotFocus
        ActiveGridView = sender
    End Sub

    Private Sub dgvRfqTdeSel_GotFocus(sender As Object, e As EventArgs) Handles dgvRfqTdeSel.GotFocus
        ActiveGridView = sender
    End Sub

    Private Sub dgvTakeoffItems_GotFocus(sender As Object, e As EventArgs) Handles dgvCostItemTakeoffItems.GotFocus
        ActiveGridView = sender
    End Sub

    ''' <summary>
    ''' Flips the cost item grid between checkbox row selection and plain row selection on each
    ''' click.
    ''' </summary>
    Private Sub btnCostItemSelection_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        If dgvCmoCosMa.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect Then
            dgvCmoCosMa.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect
        Else
            dgvCmoCosMa.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        End If
    End Sub

    ''' <summary>
    ''' Uploads a PDF for the pay item in ActiveGridView, then reloads the pay item document list.
    ''' Only the pay item grid is mapped; for any other view, docRowId stays 0 and the table name
    ''' stays empty when the upload is called.
    ''' </summary>
    Private Sub btnUploadAndAssignDoc_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) _
            Handles btnUploadAndAssignDoc.ItemClick
        Dim grvAttachPath As GridView = ActiveGridView

        Dim docRowId As Integer
        Dim docTableName As String = ""
        Select Case grvAttachPath.Name
            Case dgvCmoPayMa.Name
                docRowId = grvAttachPath.GetFocusedRowCellValue(colCmoPayId)
                docTableName = "cmopayma"
        End Select

        UploadAndAssignDocument(docRowId, docTableName, "Pdf", "", 0)

        LoadPayItemDocuments()
    End Sub

    ''' <summary>
    ''' Opens the document list for the focused pay item, with a caption such as "Pay Item:
    ''' Excavation". Any other active view, or a pay item id of 0, exits without opening anything.
    ''' </summary>
    Private Sub btnAssociatedDocuments_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) _
            Handles btnAssociatedDocuments.ItemClick
        Dim grvAttachPath As GridView = ActiveGridView

        Dim docRowCaption As String = ""
        Dim docRowId As Integer = 0
        Select Case grvAttachPath.Name
            Case dgvCmoPayMa.Name
                docRowCaption = "Pay Item: " & grvAttachPath.GetFocusedRowCellValue(colCmoPayDe)
                docRowId = grvAttachPath.GetFocusedRowCellValue(colCmoPayId)
        End Select

        If docRowId = 0 Then
            Exit Sub
        End If

        LoadAssociatedDocuments(docRowId, "cmopayma", docRowCaption)
    End Sub

    ''' <summary>
    ''' Uses the same pay item mapping as the PDF upload, but in camera mode, with the pay item
    ''' description as the save name. No document list reload follows.
    ''' </summary>
    Private Sub btnCameraImage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) _
            Handles btnCameraImage.ItemClick

        Dim grvAttachPath As GridView = ActiveGridView

        Dim docRowId As Integer
        Dim docTableName As String = ""
        Dim saveName As String = ""
        Select Case grvAttachPath.Name
            Case dgvCmoPayMa.Name
                docRowId = grvAttachPath.GetFocusedRowCellValue(colCmoPayId)
                docTableName = "cmopayma"
                saveName = grvAttachPath.GetFocusedRowCellValue(colCmoPayDe)
        End Select

        UploadAndAssignDocument(docRowId, docTableName, "Camera", saveName, 0)

    End Sub

    ''' <summary>
    ''' Stops an awarded quote header from being deleted. An award value of 1 closes any wait form,
    ''' cancels the delete and explains why.
    ''' </summary>
    Private Sub dgvRfqMaCn_RowDeleting(sender As Object, e As RowDeletingEventArgs) Handles dgvRfqMaCn.RowDeleting
        Dim grvQte As GridView = CType(sender, GridView)
        Dim v As Object = grvQte.GetRowCellValue(e.RowHandle, colRfqQteAward)

        If v = 1 Then
            StopWaitForm()
            e.Cancel = True
            XtraMessageBox.Show("Quote is awarded, can't be deleted.", "Delete")
        End If

    End Sub

    Private Sub btnQuotesFolder_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) _
            Handles btnQuotesFolder.ItemClick
        ' Opens the RFQ folder inside the project directory, built as prjDirectory & defFolderRfq
        ' & "\".
        GoToFolder(clsCostModel.prjDirectory & defFolderRfq & "\", clsCostModel.prjDirectory, curProject)
    End Sub

    Private Sub btnHideAssignedCostAccounts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) _
            Handles btnHideAssignedCostAccounts.ItemClick

        ' Each click flips the flag and sets the caption to the opposite action. RefreshData then
        ' makes the pay item grid reread its rows under the new setting.
        If HideAssignedCostAccounts = False Then
            HideAssignedCostAccounts = True
            btnHideAssignedCostAccounts.Caption = "Show Assigned Cost Accounts"
        Else
            HideAssignedCostAccounts = False
            btnHideAssignedCostAccounts.Caption = "Hide Assigned Cost Accounts"
        End If
        dgvCmoPayMa.RefreshData()
    End Sub

    Private Sub btnCalcProjectAdds_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) _
            Handles btnCalcProjectAddCalcs.ItemClick

        ' Order matters: soft costs are recalculated first, then pay items are updated, then
        ' project totals are recalculated, so the totals include the new soft costs.
        clsCostModel.clsProjectSoftCost.CalculateSoftCost()
        clsCostModel.UpdatePayItems()
        clsCostModel.CalcPrjMaster(False, "", False)
        StopWaitForm()
    End Sub

    Private Sub btnAddOns_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssignSoftCost.ItemClick

    End Sub
    Private Sub beiCostItemSource_EditValueChanged(sender As Object, e As EventArgs) Handles _
            beiCostItemSource.EditValueChanged
        ' DefaultValue applies only to rows added after this change, so existing cost items keep
        ' their source.
        clsCostModel.DT_CmoCosMa.Columns("CmoCosSource").DefaultValue = beiCostItemSource.EditValue
    End Sub

    Private Sub beiCostSource_EditValueChanged(sender As Object, e As EventArgs) Handles beiCostSource.EditValueChanged
        ' Same as the cost item source above, but for new pay items' CmoPayCostSource.
        clsCostModel.DT_CmoPayMa.Columns("CmoPayCostSource").DefaultValue = beiCostSource.EditValue
    End Sub

    Private Sub dgvTakeoffItems_RowDeleted(sender As Object, e As RowDeletedEventArgs) Handles _
            dgvCostItemTakeoffItems.RowDeleted
        ' Keeps the model's takeoff data in step after a takeoff row is removed from the grid.
        clsCostModel.UpdateTakeoffItems()
    End Sub
    Private Sub btnSetPhase_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles _
            btnSetPhase.ItemClick
        Dim grvPhase As GridView = dgvPrjPhases
        ' The filter row and an empty focus are rejected first, so PrjPhId is only read from a
        ' real data row.
        If grvPhase.IsFilterRow(grvPhase.FocusedRowHandle) Then
            XtraMessageBox.Show("This is a Filter Row, please select a grid row and try again.", "Assign Phases")
            Exit Sub
        End If

        If IsNothing(grvPhase.GetFocusedDataRow) Then
            XtraMessageBox.Show("No row is selected, please select a grid row and try again.", "Assign Phases")
            Exit Sub
        End If


        ' The phase id is kept on the model and also set as the CmoPaySuId default, so every pay
        ' item added afterward is assigned this phase.
        clsCostModel.phaseAssignId = grvPhase.GetFocusedDataRow("PrjPhId")
        clsCostModel.DT_CmoPayMa.Columns("CmoPaySuId").DefaultValue = clsCostModel.phaseAssignId

    End Sub

    Private Sub btnClearPhase_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles _
            btnClearPhase.ItemClick
        ' Undoes the phase assignment: the id goes back to 0 and new pay items get a DBNull phase.
        clsCostModel.phaseAssignId = 0
        clsCostModel.DT_CmoPayMa.Columns("CmoPaySuId").DefaultValue = DBNull.Value
    End Sub


    Private Sub btnImpPayWithSubUnit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Commits any open cell edit before the paste, so the pending value is saved before the
        ' imported rows arrive. Project totals are recalculated afterward.
        CommitCellChanges(ActiveGridView)
        ExcelPastePayItemsWithSubCost()
        clsCostModel.CalcPrjMaster(False, "", False)
    End Sub

    Private Sub btnAssignSoftCosts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    ''' <summary>
    ''' Places the soft cost grid on the npgSoftCosts page and gives it the cost model and its soft
    ''' cost object. The grid is bound to dtProjectSoftCost, so the grid and CalculateSoftCost share
    ''' one table.
    ''' </summary>
    Private Sub SetupSoftCosts()
        SoftCostGrid.Parent = npgSoftCosts
        SoftCostGrid.Dock = DockStyle.Fill
        SoftCostGrid.clsCostModel = clsCostModel
        SoftCostGrid.clsProjectSoftCosts = clsCostModel.clsProjectSoftCost
        SoftCostGrid.grcProjectSoftCost.DataSource = clsCostModel.clsProjectSoftCost.dtProjectSoftCost

    End Sub

    Private Sub btnDeleteSoftCost_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) _
            Handles btnDeleteSoftCost.ItemClick
        ' Deletes the selected rows in whichever view of the soft cost grid has focus.
        Dim grvSoftCost As GridView = SoftCostGrid.grcProjectSoftCost.FocusedView

        grvSoftCost.DeleteSelectedRows()
    End Sub

    Private Sub btnCalcSoftCost_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub
    Private Sub btnDetailZoom_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetailZoom.ItemClick
        ' With AutoZoomDetail on, opening a detail makes it fill the grid; the expand button below
        ' turns this off for both the pay item and cost item views.
        dgvCmoPayMa.OptionsDetail.AutoZoomDetail = True
        dgvCmoCosMa.OptionsDetail.AutoZoomDetail = True
    End Sub

    Private Sub btnDetailExpand_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetailExpand.ItemClick
        dgvCmoPayMa.OptionsDetail.AutoZoomDetail = False
        dgvCmoCosMa.OptionsDetail.AutoZoomDetail = False
    End Sub

    ''' <summary>
    ''' Opens the equipment rate editor for the focused resource. Pending edits are committed first.
    ''' The grid's focused view must be the resource view, on a saved row (not the filter or new
    ''' item row), with CmoResMaTy equal to 200.
    ''' </summary>
    Private Sub btnEditEquipRate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditEquipRate.ItemClick
        CommitCellChanges(ActiveGridView)

        Dim grvFocused As GridView = grcPrjCmo.FocusedView
        If grvFocused Is Nothing OrElse grvFocused.Name <> dgvCmoResMa.Name Then
            XtraMessageBox.Show("Please select a resource row before editing equipment rates.",
                "Edit Equipment Rate", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If grvFocused.IsFilterRow(grvFocused.FocusedRowHandle) OrElse grvFocused.IsNewItemRow(grvFocused.FocusedRowHandle) Then
            XtraMessageBox.Show("Please select a saved resource row before editing equipment rates.",
                    "Edit Equipment Rate", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim drRes As DataRow = grvFocused.GetFocusedDataRow()
        ' 200 is the same equipment type value that the resource rate validation blocks, so this
        ' is the path that validation's message points to.
        If drRes Is Nothing OrElse drRes(colCmoResMaTy.FieldName) <> 200 Then
            XtraMessageBox.Show("The selected resource is not an equipment type and cannot be edited.",
                    "Edit Equipment Rate", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        EditEquipmentRate(drRes)

    End Sub

End Class
