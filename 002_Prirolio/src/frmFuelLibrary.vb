' Binds the fuel library grid to the shared dtLibFuel table when the form loads. Each committed
' edit or deletion then sends the table and its adapter to UpdateDatatable. Row checks and the
' Delete key go to shared grid helpers.
Imports DevExpress.XtraGrid.Views.Base
Imports CaltaBex.modPrirolio

Public Class frmFuelLibrary
    Private Sub frmFuelLibrary_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call SetupFuelType()
        Me.grcFuelLibrary.DataSource = dtLibFuel
        With Me.dgvFuelLibrary
            ' UpdateLibraryFuel takes no parameters, which AddHandler accepts through Visual
            ' Basic's relaxed delegate conversion, so both events share it.
            AddHandler .RowUpdated, AddressOf UpdateLibraryFuel
            AddHandler .RowDeleted, AddressOf UpdateLibraryFuel
            AddHandler .KeyDown, AddressOf modGridView.devGridDeleteKey
        End With

        Me.colCmoResLiFuelUm.ColumnEdit = rilUm
    End Sub

    Private Sub UpdateLibraryFuel()
        Call UpdateDatatable(dtLibFuel, taLibFuel, "")
    End Sub

    Private Sub dgvFuelLibrary_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles dgvFuelLibrary.ValidateRow
        ' Validation is keyed on the fuel id column of the row being committed.
        Call modDevGrid.dgvValidateRow(sender, colCmoResLiFuelId, e.RowHandle)
    End Sub
End Class
