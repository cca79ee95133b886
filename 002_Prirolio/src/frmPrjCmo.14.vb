' Handles grid events and ribbon buttons for the RFQ and vendor quote grids of this form: it
' styles rows, assigns ids to new rows, keeps quote prices and totals in step, adds attachments,
' and previews, sends or emails RFQs. Most button handlers start from grcQuotes.FocusedView and
' climb ParentView links or DataRow parent relations to reach the row they need, because focus may
' sit in a nested detail view. Edits go into the shared tables held by clsCostModel, and several
' handlers call one of its Update methods straight after changing a row so the change is written
' out.
Imports System.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports DevExpress.DashboardWin.Native
Imports DevExpress.Data
Imports DevExpress.Pdf
Imports DevExpress.Utils.Diagram.Internal
Imports DevExpress.XtraDialogs
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Bolds a vendor row when its RfqQteAward is "1"; the grid raises RowStyle for every row
    ''' handle, including ones with no DataRow behind them, which the Nothing check skips before any
    ''' column is read.
    ''' </summary>
    Private Sub dgvRfqMaCn_RowStyle(sender As Object, e As RowStyleEventArgs) Handles dgvRfqMaCn.RowStyle
        Dim dgvRfqCn As GridView = CType(sender, GridView)
        If IsNothing(dgvRfqCn.GetDataRow(e.RowHandle)) Then Return
        Dim curRfqCn As DataRow = dgvRfqCn.GetDataRow(e.RowHandle)
        ' FontStyleDelta adds bold on top of the row's base font instead of replacing it.
        If curRfqCn("RfqQteAward") = "1" Then e.Appearance.FontStyleDelta = FontStyle.Bold
    End Sub

    ''' <summary>
    ''' Gives each new RFQ row its RfqMaId as soon as the row is created, using
    ''' MySqlConnections.GetMaxValue on the rfqma table's RfqMaId column with 10000 as the third
    ''' argument.
    ''' </summary>
    Private Sub dgvRfqMa_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvRfqMa.InitNewRow
        Dim intCurMaxId As Integer = MySqlConnections.GetMaxValue("rfqma", "RfqMaId", 10000)
        Dim curRfq As DataRow = dgvRfqMa.GetDataRow(e.RowHandle)
        curRfq("RfqMaId") = intCurMaxId
    End Sub

    ''' <summary>
    ''' Looks up the row's contact in dtAddCoCnInfo by AddCoCnId. If the contact's AddCnEm is DBNull
    ''' it warns and stops; otherwise it builds the subject, queues the recipient and report file,
    ''' and sends. Rows.Find returns Nothing for an unknown key, so the contact id must exist in
    ''' dtAddCoCnInfo.
    ''' </summary>
    Private Sub SendEmailRfq(ByRef curRfqRow As DataRow, ByVal rptPath As String, ByVal rptName As String, ByVal includeAttach As Boolean, ByVal previewEmails As Boolean)
        Dim vntContactCnId As Integer = curRfqRow("AddCoCnId")
        If IsDBNull(dtAddCoCnInfo.Rows.Find(vntContactCnId)("AddCnEm")) Then
            XtraMessageBox.Show("Contact has no email address!", "Email RFQ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim CnEm As Integer = vntContactCnId
            Dim BodyContent As New StringBuilder
            Dim strCnFnLn As String = dtAddCoCnInfo.Rows.Find(vntContactCnId)("AddCnFnLn")
            ' The RFQ row is found again in clsCostModel.dtPrjRfq by RfqMaId, so the subject uses
            ' the description held there; for example, description "Roofing" and project "Plant A"
            ' give "RFQ for: Roofing on Plant A".
            Dim rwRfq As DataRow = clsCostModel.dtPrjRfq.Rows.Find(curRfqRow("RfqMaId"))
            Dim strSubject As String = "RFQ for: " & rwRfq("RfqMaDe") & " on " & curProjectDesc
            Dim EmlBody As String = "Please Reference Attachments for Project Details"
            EmlBody = UserRfqStatement

            'Adds the recipient and the report attachment, then sends through the user's email application.
            AddEmailAddresses(CnEm)
            ' The recipient and this attachment row (path, then name) are both added before the
            ' send call below, so they are in place when it runs.
            dtEmailAttList.Rows.Add(rptPath, rptName)

            ' Only an emailApplication value of 1 sends anything and changes the row's status; any
            ' other value leaves curRfqRow as it was.
            Select Case emailApplication
                Case 1
                    SendOutlookEmail(strSubject, EmlBody)
                    ' Once the email has been sent, the vendor's status is updated and saved at once.
                    curRfqRow("RfqMaCnStatus") = 76
                    clsCostModel.UpdateRfqCn()
                Case 2
                Case 3
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Keeps unit price, line total and the vendor's quote sum in step. Editing QteMaUp sets
    ''' QteMaTot to price times quantity, and editing QteMaTot sets QteMaUp to total divided by
    ''' quantity. Either way, it sums QteMaTot over the vendor's rows, writes the sum to the parent
    ''' row through relation rfqmacn_qtemapay, and saves with UpdateRfqCn.
    ''' </summary>
    Private Sub dgvQteMaPay_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvQteMaPay.CellValueChanged
        Dim dgvQte As GridView = CType(sender, GridView)
        ' The row is taken from focus rather than from the event's row handle, so the edited cell
        ' is expected to be on the focused row.
        Dim curRow As DataRow = dgvQte.GetFocusedDataRow
        Dim deQty As Decimal = curRow("QteMaQty")
        Dim intCnId As Integer = curRow("RfqCnId")
        Select Case e.Column.Name
            Case colQteMaUp_Pay.Name
                Dim deUp As Decimal = e.Value
                Dim deTot As Decimal = 0
                ' Example: quantity 4 and unit price 2.5 give a total of 10, stored with eight
                ' decimals through the "n8" format.
                deTot = deUp * deQty
                curRow("QteMaTot") = deTot.ToString("n8")
                ' Compute sums QteMaTot over every row of dtPrjPayCostQuotes whose RfqCnId matches
                ' this vendor; for rows totalling 10 and 5.5 it returns 15.5.
                Dim deRfqQteTot As Decimal = clsCostModel.dtPrjPayCostQuotes.Compute("Sum(QteMaTot)", "RfqCnId=" & intCnId)
                curRow.GetParentRow("rfqmacn_qtemapay")("RfqQteTot") = deRfqQteTot.ToString("n8")
                clsCostModel.UpdateRfqCn()
            Case colQteMaTot_Pay.Name
                Dim deTot As Decimal = e.Value
                Dim deUp As Decimal = 0
                ' A zero quantity leaves the unit price unchanged rather than dividing by zero,
                ' but the new total is still summed into the vendor row.
                If deQty <> 0 Then
                    deUp = deTot / deQty
                    curRow("QteMaUp") = deUp.ToString("n8")
                End If
                Dim deRfqQteTot As Decimal = clsCostModel.dtPrjPayCostQuotes.Compute("Sum(QteMaTot)", "RfqCnId=" & intCnId)
                curRow.GetParentRow("rfqmacn_qtemapay")("RfqQteTot") = deRfqQteTot
                clsCostModel.UpdateRfqCn()
        End Select
    End Sub

    ''' <summary>
    ''' Persists the pay cost quote table as soon as a row has been removed from the grid.
    ''' </summary>
    Private Sub dgvQteMaPay_RowDeleted(sender As Object, e As RowDeletedEventArgs) Handles dgvQteMaPay.RowDeleted
        clsCostModel.UpdatePayCostQuotes()
    End Sub

    ''' <summary>
    ''' Resolves the RFQ row from whichever grid has focus, lets the user pick trades for it, and
    ''' runs RfqSync unless the dialog was cancelled.
    ''' </summary>
    Private Sub btnRfqTdeSel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRfqTdeSel.ItemClick
        Dim dgvSender As GridView = CType(grcQuotes.FocusedView, GridView)
        If IsNothing(dgvSender) Then
            XtraMessageBox.Show("Please select a valid RFQ.")
        Else
            Dim rwRfq As DataRow = Nothing
            ' From dgvRfqMa the focused row is used as is; from dgvRfqMaCn, dgvRfqMaAtt or
            ' dgvRfqTdeSel it goes one ParentView up, and from dgvQteMa or dgvQteMaPay two levels
            ' up. The local variables shadow the form's fields of the same names and hold the
            ' parent view, not the detail view.
            Select Case dgvSender.Name
                Case dgvRfqMa.Name
                    rwRfq = dgvSender.GetFocusedDataRow
                Case dgvRfqMaCn.Name
                    Dim dgvRfqMaCn As GridView = dgvSender.ParentView
                    rwRfq = dgvRfqMaCn.GetFocusedDataRow
                Case dgvRfqMaAtt.Name
                    Dim dgvRfqMaAtt As GridView = dgvSender.ParentView
                    rwRfq = dgvRfqMaAtt.GetFocusedDataRow
                Case dgvQteMa.Name
                    Dim dgvQteMa As GridView = dgvSender.ParentView.ParentView
                    rwRfq = dgvQteMa.GetFocusedDataRow
                Case dgvQteMaPay.Name
                    Dim dgvQteMaPay As GridView = dgvSender.ParentView.ParentView
                    rwRfq = dgvQteMaPay.GetFocusedDataRow
                Case dgvRfqTdeSel.Name
                    Dim dgvRfqTdeSel As GridView = dgvSender.ParentView
                    rwRfq = dgvRfqTdeSel.GetFocusedDataRow
            End Select
            ' Focus in any view other than these six leaves rwRfq as Nothing and ends in this
            ' message.
            If IsNothing(rwRfq) Then
                XtraMessageBox.Show("Please select a valid RFQ.")
            Else
                Dim rfqResult As DialogResult
                ' rfqResult is read right after the call, so SelectTrades is expected to set it.
                clsCostModel.SelectTrades(rwRfq, rfqResult, "")
                If rfqResult = DialogResult.Cancel Then Exit Sub
                clsCostModel.RfqSync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same focus-to-RFQ mapping as the trade selection button, then attaches a file to
    ''' the RFQ's RfqMaId.
    ''' </summary>
    Private Sub btnRfqAttachments_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRfqAttachments.ItemClick
        Dim dgvSender As GridView = CType(grcQuotes.FocusedView, GridView)
        If IsNothing(dgvSender) Then
            XtraMessageBox.Show("Please select a RFQ.")
        Else
            Dim rwRfqMa As DataRow = Nothing
            Select Case dgvSender.Name
                Case dgvRfqMa.Name
                    rwRfqMa = dgvSender.GetFocusedDataRow
                Case dgvRfqMaCn.Name
                    Dim dgvRfqMaCn As GridView = dgvSender.ParentView
                    rwRfqMa = dgvRfqMaCn.GetFocusedDataRow
                Case dgvRfqMaAtt.Name
                    Dim dgvRfqMaAtt As GridView = dgvSender.ParentView
                    rwRfqMa = dgvRfqMaAtt.GetFocusedDataRow
                Case dgvQteMa.Name
                    Dim dgvQteMa As GridView = dgvSender.ParentView.ParentView
                    rwRfqMa = dgvQteMa.GetFocusedDataRow
                Case dgvQteMaPay.Name
                    Dim dgvQteMaPay As GridView = dgvSender.ParentView.ParentView
                    rwRfqMa = dgvQteMaPay.GetFocusedDataRow
                Case dgvRfqTdeSel.Name
                    Dim dgvRfqTdeSel As GridView = dgvSender.ParentView
                    rwRfqMa = dgvRfqTdeSel.GetFocusedDataRow
            End Select
            If IsNothing(rwRfqMa) Then
                XtraMessageBox.Show("Please select a RFQ.")
            Else
                Dim rfqMaId As Integer = rwRfqMa("RfqMaId")
                AddRfqAttachment(rfqMaId)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a file starting in the project directory, then adds an attachment row and
    ''' saves it with UpdateRfqAttachments. For example, picking C:\Jobs\spec.pdf stores "spec.pdf"
    ''' as RfqMaAttDesc and the full path as RfqMaAttFile.
    ''' </summary>
    Private Sub AddRfqAttachment(ByVal rfqMaId As Integer)
        Dim ofd As New OpenFileDialog
        ofd.InitialDirectory = clsCostModel.prjDirectory
        ofd.ShowDialog()
        ' The dialog result is not read; a cancelled dialog leaves SafeFileName empty, and that
        ' ends the method here.
        If ofd.SafeFileName = "" Then Exit Sub
        Dim rw As DataRow = clsCostModel.dtPrjRfqAttachments.NewRow
        ' The attachment id comes from GetMaxValue on the rfqmaatt table, in the same way as new
        ' RFQ ids.
        rw("RfqMaAttId") = MySqlConnections.GetMaxValue("rfqmaatt", "RfqMaAttId", 10000)
        rw("RfqMaId") = rfqMaId
        rw("RfqMaAttDesc") = ofd.SafeFileName
        rw("RfqMaAttFile") = ofd.FileName
        rw("PrjMaId") = curProject
        clsCostModel.dtPrjRfqAttachments.Rows.Add(rw)
        clsCostModel.UpdateRfqAttachments()
    End Sub

    ''' <summary>
    ''' Resolves the vendor row that owns the focused row and opens the preview with
    ''' PreviewSendRFQ(True, False, id). Any exception, including one from a missing row, is shown
    ''' in full text instead of escaping.
    ''' </summary>
    Private Sub btnRfqQtePreview_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRfqQtePreview.ItemClick
        Try
            Dim dgvSender As GridView = CType(grcQuotes.FocusedView, GridView)
            If IsNothing(dgvSender.GetFocusedRow) Then
                XtraMessageBox.Show("Please select a row.")
                Exit Sub
            End If
            Dim rwRfqCn As DataRow = Nothing
            ' Vendor rows are taken directly from dgvRfqMaCn or through relations rfqmacn_qtema
            ' and rfqmacn_qtemapay from the quote views; views above vendor level only show a
            ' message.
            Select Case dgvSender.Name
                Case dgvRfqMa.Name
                    XtraMessageBox.Show("Please select a Vendor to preview RFQ.")
                    Exit Sub
                Case dgvRfqMaCn.Name
                    rwRfqCn = dgvSender.GetFocusedDataRow
                Case dgvRfqMaAtt.Name
                    XtraMessageBox.Show("Please select a Vendor to preview RFQ.")
                    Exit Sub
                Case dgvQteMa.Name
                    rwRfqCn = dgvSender.GetFocusedDataRow.GetParentRow("rfqmacn_qtema")
                Case dgvQteMaPay.Name
                    rwRfqCn = dgvSender.GetFocusedDataRow.GetParentRow("rfqmacn_qtemapay")
                Case dgvRfqTdeSel.Name
                    XtraMessageBox.Show("Please select a Vendor to preview RFQ.")
                    Exit Sub
            End Select
            Dim rfqMaCnId As Integer = rwRfqCn("RfqMaCnId")
            PreviewSendRFQ(True, False, rfqMaCnId)
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same vendor resolution as the preview button, but calls PreviewSendRFQ with the two flags
    ''' swapped (False, True) and without a Try block.
    ''' </summary>
    Private Sub btnRfqQteSend_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRfqQteSend.ItemClick
        Dim dgvSender As GridView = CType(grcQuotes.FocusedView, GridView)
        If IsNothing(dgvSender.GetFocusedRow) Then
            XtraMessageBox.Show("Please select a row.")
            Exit Sub
        End If
        Dim rwRfqCn As DataRow = Nothing
        Select Case dgvSender.Name
            Case dgvRfqMa.Name
                XtraMessageBox.Show("Please select a Vendor to preview RFQ.")
                Exit Sub
            Case dgvRfqMaCn.Name
                rwRfqCn = dgvSender.GetFocusedDataRow
            Case dgvRfqMaAtt.Name
                XtraMessageBox.Show("Please select a Vendor to preview RFQ.")
                Exit Sub
            Case dgvQteMa.Name
                rwRfqCn = dgvSender.GetFocusedDataRow.GetParentRow("rfqmacn_qtema")
            Case dgvQteMaPay.Name
                rwRfqCn = dgvSender.GetFocusedDataRow.GetParentRow("rfqmacn_qtemapay")
            Case dgvRfqTdeSel.Name
                XtraMessageBox.Show("Please select a Vendor to preview RFQ.")
                Exit Sub
        End Select
        Dim rfqMaCnId As Integer = rwRfqCn("RfqMaCnId")
        PreviewSendRFQ(False, True, rfqMaCnId)
    End Sub

    ''' <summary>
    ''' Resolves the vendor row in the same way as the preview and send buttons, then reaches its
    ''' RFQ through relation rfqma_rfqmacn.
    ''' </summary>
    Private Sub btnRfqQteEmailVendor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRfqQteEmailVendor.ItemClick
        Dim dgvSender As GridView = CType(grcQuotes.FocusedView, GridView)
        Dim rwRfqCn As DataRow = Nothing
        Select Case dgvSender.Name
            Case dgvRfqMa.Name
                XtraMessageBox.Show("Please select a Vendor to send Email.")
                Exit Sub
            Case dgvRfqMaCn.Name
                rwRfqCn = dgvSender.GetFocusedDataRow
            Case dgvRfqMaAtt.Name
                XtraMessageBox.Show("Please select a Vendor to send Email.")
                Exit Sub
            Case dgvQteMa.Name
                rwRfqCn = dgvSender.GetFocusedDataRow.GetParentRow("rfqmacn_qtema")
            Case dgvQteMaPay.Name
                rwRfqCn = dgvSender.GetFocusedDataRow.GetParentRow("rfqmacn_qtemapay")
            Case dgvRfqTdeSel.Name
                XtraMessageBox.Show("Please select a Vendor to send Email.")
                Exit Sub
        End Select
        Dim rwRfq As DataRow = rwRfqCn.GetParentRow("rfqma_rfqmacn")
    End Sub

    ''' <summary>
    ''' Skips the new-item row and rows whose PayItemType is true. For the CmoPayTot and CmoPayUp
    ''' cells, a DBNull value is replaced by 0 in the data row, and that pass applies no style; a
    ''' value that is already 0 is drawn red and bold.
    ''' </summary>
    Private Sub dgvCmoPayMa_RowCellStyle(sender As Object, e As RowCellStyleEventArgs)
        Dim dgvCmo As GridView = CType(sender, GridView)
        If e.RowHandle = GridControl.NewItemRowHandle Then Exit Sub
        If CBool(dgvCmo.GetRowCellValue(e.RowHandle, "PayItemType")) Then Exit Sub
        If e.Column.Name = colCmoPayTot.Name Then
            If IsDBNull(e.CellValue) Then
                ' The write goes through dgvCmoPayMa rather than sender, so it changes that grid's
                ' row whatever view raised the event.
                dgvCmoPayMa.GetDataRow(e.RowHandle)(colCmoPayTot.FieldName) = 0
            Else
                If e.CellValue = 0 Then
                    e.Appearance.ForeColor = Color.Red
                    e.Appearance.FontStyleDelta = FontStyle.Bold
                End If
            End If
        End If
        If e.Column.Name = colCmoPayUp.Name Then
            If IsDBNull(e.CellValue) Then
                dgvCmoPayMa.GetDataRow(e.RowHandle)("CmoPayUp") = 0
            Else
                If e.CellValue = 0 Then
                    e.Appearance.ForeColor = Color.Red
                    e.Appearance.FontStyleDelta = FontStyle.Bold
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the ribbon's quick access toolbar layout under a fixed key before the form is
    ''' disposed.
    ''' </summary>
    Private Sub frmPrjCmo_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        SaveRibbonQat(RibbonControl1, "AlvariaUserCmoRibbonQat")
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Hides page headers again each time the ribbon toolbar changes location.
    ''' </summary>
    Private Sub RibbonControl_ToolbarLocationChanged(sender As Object, e As EventArgs) Handles RibbonControl1.ToolbarLocationChanged
        RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
    End Sub


    ''' <summary>
    ''' Writes the RFQ table first and then reloads the quotes, so the reload follows the saved
    ''' delete.
    ''' </summary>
    Private Sub DeleteRfqMa()
        clsCostModel.UpdateRfq()
        clsCostModel.FillQuotes()
    End Sub

    ''' <summary>
    ''' Writes the RFQ, vendor, resource quote, pay cost quote and trade tables in that order after
    ''' a vendor row is removed.
    ''' </summary>
    Private Sub DeleteRfqMaCn()
        clsCostModel.UpdateRfq()
        clsCostModel.UpdateRfqCn()
        clsCostModel.UpdateResourceQuotes()
        clsCostModel.UpdatePayCostQuotes()
        clsCostModel.UpdateRfqTrades()
    End Sub

    Private Sub btnPrjSubmSend_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub btnPrjSubmRptLog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    ''' <summary>
    ''' Commits any cell still in edit on the active grid before NewPayItem adds an item, so the
    ''' pending value is not lost.
    ''' </summary>
    Private Sub btnPayAddOHItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayAddOHItem.ItemClick
        CommitCellChanges(ActiveGridView)
        NewPayItem(2)
    End Sub

End Class
