' Edits the list of saved grid layouts in a DevExpress grid bound to dtGridLayoutList, and copies
' layouts picked in a second instance of this form. Edits are gated on ownership: a row created by
' curUser or flagged for global edit may change, while others raise xmbEditGridOwner and are
' rejected during validation. Each updated or deleted row is passed on through
' UpdateGridLayoutList. The grid's own layout is applied on load and saved on closing under
' GridLayoutId.
Imports DevExpress.XtraGrid.Views.Base
Imports CaltaBex

Public Class frmGridLayouts

    ''' <summary>
    ''' Set by the opener before ShowDialog when an instance is used as a picker for importing
    ''' layouts.
    ''' </summary>
    Public zenroVanLayouts As Boolean
    ''' <summary>
    ''' Untyped, so Object; the same value keys the layout restore in Load and the save in
    ''' FormClosing.
    ''' </summary>
    Dim GridLayoutId

    Private Sub frmGridLayouts_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LoadGridLayouts()

        '--Set Defaults Values
        DefALVARIAValues(dtGridLayoutList)

        grcGridLayouts.DataSource = dtGridLayoutList

        With dgvGridLayouts
            ' Both handlers run on every KeyDown, in the order they are added.
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            AddHandler .KeyDown, AddressOf devSingleRowEnterKey
        End With

        colAlvariaCrBy.ColumnEdit = rilAddUsers
        colAlvariaMoBy.ColumnEdit = rilAddUsers

        ActiveGridView = dgvGridLayouts

        SystemGridLayout(dgvGridLayouts, GridLayoutId)

    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick

        dgvGridLayouts.DeleteSelectedRows()

    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick


    End Sub

    Private Sub dgvGridLayouts_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvGridLayouts.CellValueChanged

        ' AndAlso keeps the comparison from running on DBNull, and a DBNull creator falls to the
        ' Else branch, so new rows also reach the owner check.
        If Not IsDBNull(dgvGridLayouts.GetRowCellValue(e.RowHandle, colAlvariaCrBy.FieldName)) AndAlso dgvGridLayouts.GetRowCellValue(e.RowHandle, colAlvariaCrBy.FieldName) = curUser Then
            Exit Sub
        Else
            ' GlobalEdit equal to 1 lets any user change the row without the owner message.
            If dgvGridLayouts.GetRowCellValue(e.RowHandle, colGlobalEdit.FieldName) = 1 Then
                Exit Sub
            End If

            xmbEditGridOwner(dgvGridLayouts.GetRowCellValue(e.RowHandle, col_alvaria_grid_Desc))

        End If

    End Sub

    Private Sub dgvGridLayouts_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles dgvGridLayouts.ValidatingEditor

        Dim view As ColumnView = CType(sender, ColumnView)
        ' A blank creator marks a new row, so the current user is stamped as creator and modifier
        ' and the edit is accepted.
        If IsDBNull(view.GetFocusedRowCellValue(colAlvariaCrBy.FieldName)) Then
            view.SetFocusedRowCellValue(colAlvariaCrBy.FieldName, curUser)
            view.SetFocusedRowCellValue(colAlvariaMoBy.FieldName, curUser)
        Else
            If view.GetFocusedRowCellValue(colAlvariaCrBy.FieldName) = curUser Then
                Exit Sub
            Else
                If view.GetFocusedRowCellValue(colGlobalEdit.FieldName) = 1 Then
                    Exit Sub
                Else

                    xmbEditGridOwner(view.GetFocusedRowCellValue(col_alvaria_grid_Desc))
                    ' Rejecting the value raises InvalidValueException, which is handled below.
                    e.Valid = False

                End If

            End If

        End If

    End Sub

    Private Sub GridView1_InvalidValueException(sender As Object, e As DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs) Handles dgvGridLayouts.InvalidValueException
        'Get a reference to the View
        Dim view As ColumnView = CType(sender, ColumnView)
        If view Is Nothing Then
            Exit Sub
        End If
        ' Ignore suppresses the grid's default error handling and HideEditor closes the editor,
        ' leaving the xmbEditGridOwner message as the feedback.
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.Ignore
        view.HideEditor()

    End Sub

    Private Sub btnZenroVanLayouts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPriroLioLayouts.ItemClick

        Dim frmLayout As New frmGridLayouts
        Dim dr As System.Data.DataRow
        Dim nr As System.Data.DataRow

        frmLayout.zenroVanLayouts = True

        ' Modal; btnImport sets DialogResult to OK, which closes the dialog, and btnCancel sets
        ' Cancel.
        frmLayout.ShowDialog()

        If frmLayout.DialogResult = DialogResult.OK Then
            ' The selection is read from the child before it is disposed below, and each selected
            ' row is copied into this form's table.
            For Each r In frmLayout.dgvGridLayouts.GetSelectedRows()
                dr = frmLayout.dgvGridLayouts.GetDataRow(r)
                nr = dtGridLayoutList.NewRow()
                nr.ItemArray = dr.ItemArray
                ALVARIAValues(nr, True)
                ' The copy gets a fresh Id from GetMaxValue instead of the source Id that came
                ' across with ItemArray.
                nr("alvaria_grid_Id") = GetMaxValue("alvaria_grid", "alvaria_grid_Id", 10000)
                ALVARIAValues(dr, True)
                dtGridLayoutList.Rows.Add(nr)
                ' Saved once per copied row, inside the loop.
                UpdateDatatable(dtGridLayoutList, taGridLayout, "")
            Next

        End If

        frmLayout.Dispose()

    End Sub

    Private Sub btnImport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImport.ItemClick

        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub frmGridLayouts_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Saves the grid's column layout under GridLayoutId each time the form closes, picker
        ' instances included.
        SaveGridLayout(dgvGridLayouts, GridLayoutId, True)

    End Sub

    Private Sub dgvGridLayouts_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvGridLayouts.RowUpdated

        ' Runs dgvAlvariaValues on the edited row first, then saves the list.
        dgvAlvariaValues(sender, e.RowHandle, False)

        UpdateGridLayoutList()

    End Sub

    Private Sub dgvGridLayouts_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvGridLayouts.RowDeleted

        ' Deletions go through the same update as edits.
        UpdateGridLayoutList()

    End Sub

    Private Sub dgvGridLayouts_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles dgvGridLayouts.RowDeleting

    End Sub


End Class
