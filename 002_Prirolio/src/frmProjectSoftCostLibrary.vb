' A dialog that lists the soft cost library in an editable grid and hands the focused row back
' through drSelected when OK passes validation. On load it calls LoadSoftCostLibrary, binds
' dtSoftCostLibrary to the grid, sets up three lookup tables and wires the grid events. Each
' committed edit or deletion is saved through taSoftCostLibrary. A row entered in the new-item row
' gets its id while it is being validated.
Imports DevExpress.XtraBars
Imports CaltaBex.modLibraries
Imports CaltaBex.modPrirolio

Public Class frmProjectSoftCostLibrary

    ''' <summary>
    ''' Set only by a validated OK, so callers should read it only when DialogResult is OK.
    ''' </summary>
    Public drSelected As DataRow

    Public Sub frmProjectSoftCostLibrary_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LoadSoftCostLibrary()

        'SET EACH DATA GRID DATA SOURCE
        grcProjectSoftCostLibrary.DataSource = dtSoftCostLibrary

        'SETUP LOOKUP TABLES
        SetupPrirolioEntity(30, dtProjectSoftCostType, taProjectSoftCostType, rilProjectSoftCostType, "")
        SetupPrirolioEntity(31, dtProjectSoftCostCalcType, taProjectSoftCostCalcType, rilProjectSoftCostCalcType, "")
        SetupPrirolioEntity(32, dtProjectSoftCostItem, taProjectSoftCostItem, rilProjectSoftCostItem, "")

        'SET EACH GRID FORMAT
        With dgvProjectSoftCostLibrary
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            ' Edits and deletions are saved as soon as they are committed, so Cancel does not undo
            ' them.
            AddHandler .RowUpdated, Sub(a, b) UpdateGridData()
            AddHandler .RowDeleted, Sub(a, b) UpdateGridData()
        End With

        colProjectSoftCostCalcType.ColumnEdit = rilProjectSoftCostCalcType

    End Sub

    Private Sub UpdateGridData()
        UpdateDatatable(dtSoftCostLibrary, taSoftCostLibrary, "")
    End Sub

    Private Sub btnOkDialog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOkDialog.ItemClick

        With dgvProjectSoftCostLibrary
            ' If validation fails, drSelected is left as it was and the dialog stays open.
            If ValidateGridRow(dgvProjectSoftCostLibrary, "Import Soft Cost", True) Then
                drSelected = .GetFocusedDataRow
                DialogResult = DialogResult.OK
                Close()
            End If
        End With

    End Sub

    Private Sub btnCancelDialog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancelDialog.ItemClick
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub dgvProjectSoftCostLibrary_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles dgvProjectSoftCostLibrary.ValidateRow
        ' Only the new-item row is given an automatic id, before the row is committed and saved.
        If dgvProjectSoftCostLibrary.IsNewItemRow(e.RowHandle) Then
            DevGridNewRowAutoId(dtSoftCostLibrary, CType(sender, DevExpress.XtraGrid.Views.Grid.GridView), e.RowHandle)
        End If
    End Sub
End Class
