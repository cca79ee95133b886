' Edits the quantity rows of one project in a grid bound to a DataTable loaded from the
' prjquantity table. The caller sets ProjectId before showing the form. Load fills the table
' through the shared adapter, and each grid row update or delete writes the table back through
' that same adapter. New rows get their Id from GetMaxValue and their creation values during row
' validation.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex

Public Class frmPrjQuantity
    Public dtPrjQuantity As New DataTable
    Public taPrjQuantity As New MySqlDataAdapter
    ''' <summary>
    ''' Must be set before Load runs, because it filters the query and becomes the default for new
    ''' rows.
    ''' </summary>
    Public ProjectId As Integer

    Private Sub frmPrjQuantity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim strSql As String = " SELECT * FROM prjquantity WHERE ProjectId=" & CStr(ProjectId)
        Dim cmd As MySqlCommand

        Using cn As New MySqlConnection(csPrirolio)
            cn.Open()
            cmd = New MySqlCommand(strSql, cn)

            LoadDataTableCmd(taPrjQuantity, cmd, dtPrjQuantity, True)

        End Using
        ' Set after loading, so new grid rows belong to this project and start with quantity 1.
        dtPrjQuantity.Columns("ProjectId").DefaultValue = ProjectId
        dtPrjQuantity.Columns("Quantity").DefaultValue = 1

        grcPrjQuantity.DataSource = dtPrjQuantity

        With dgvPrjQuantity
            AddHandler .KeyDown, AddressOf devGridDeleteKey

            ' Each committed row or deletion is saved at once, so Cancel does not undo changes
            ' already saved.
            AddHandler .RowUpdated, Sub() UpdateGridData()
            AddHandler .RowDeleted, Sub() UpdateGridData()
        End With

        colUM.ColumnEdit = rilUm

    End Sub
    Private Sub UpdateGridData()
        UpdateDatatable(dtPrjQuantity, taPrjQuantity, "")
    End Sub

    Private Sub btnDiaOk_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDiaOk.ItemClick
        PostGridChanges(dgvPrjQuantity)

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnDiaCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDiaCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub dgvPrjQuantity_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles dgvPrjQuantity.ValidateRow
        Dim dgv As GridView = CType(sender, GridView)
        Dim dr As DataRow = dgv.GetDataRow(e.RowHandle)

        ' The Id is assigned only for the new-item row, before its update is saved.
        If dgv.IsNewItemRow(e.RowHandle) Then
            Dim Id As Integer = CInt(GetMaxValue("prjquantity", "Id", 10000))
            dr.Item("Id") = Id
            CreatedAndModifiedByValues(dr, True)
        Else
            CreatedAndModifiedByValues(dr, False)
        End If

    End Sub
    Private Sub dgvPrjQuantity_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles dgvPrjQuantity.ValidatingEditor

    End Sub
End Class
