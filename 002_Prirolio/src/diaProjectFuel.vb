' Edits project fuel rows in a grid bound to the cost model's fuel table; row updates and
' deletions go to the cost model's handler, and each cell edit is committed and recalculates fuel
' rates.
Imports DevExpress.XtraGrid.Views.Grid

Public Class diaProjectFuel
    ''' <summary>
    ''' Must be set before Load, which binds its fuel table.
    ''' </summary>
    Public clsCostModel As ClsPrjCmo
    Private Sub diaProjectFuel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        grcPrjFuel.DataSource = clsCostModel.DT_PrjFuel
        colFuelId.ColumnEdit = DropDowns.rilFuelType
        With dgvPrjFuel
            AddHandler .RowUpdated, AddressOf clsCostModel.UpdatePrjFuel
            AddHandler .RowDeleted, AddressOf clsCostModel.UpdatePrjFuel
        End With
    End Sub
    Private Sub dgvPrjFuel_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvPrjFuel.CellValueChanged
        With CType(sender, GridView)
            ' Posting first lets UpdateCurrentRow commit the edited value before rates are
            ' recalculated.
            .PostEditor()
            StartWaitForm("Updating Fuel", "Loading...")
            .UpdateCurrentRow()
            clsCostModel.ChangeFuelRate(True)
            StopWaitForm()
        End With
    End Sub

    Private Sub btnSaveAndClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveAndClose.ItemClick
        CommitCellChanges(dgvPrjFuel)
        Me.Close()
    End Sub
End Class
