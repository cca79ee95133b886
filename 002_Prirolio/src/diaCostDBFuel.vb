' Shows the fuel library table in a grid and writes an edited fuel rate back to the database. When
' a cell changes, the edit is committed and the new rate is written to the cmoresli rows of that
' fuel type. The stored procedure is then run for the same fuel id, and the resource library table
' is refilled. The save-and-close button commits any pending grid edit and then closes the dialog.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex
Public Class diaCostDBFuel

    ''' <summary>
    ''' The grid is rebound and the unit column editor is reassigned on every layout pass of the
    ''' form.
    ''' </summary>
    Private Sub diaCostDBFuel_Layout(sender As Object, e As LayoutEventArgs) Handles Me.Layout
        grcCostDBFuel.DataSource = dtLibFuel
        colRateUm.ColumnEdit = rilUm
    End Sub
    Private Sub dgvCostDBFuel_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvCostDBFuel.CellValueChanged
        Dim theView As GridView = CType(sender, GridView)
        ' Committing the editor and the row puts the edited value into the bound row, so the reads
        ' below see it.
        theView.PostEditor()
        bidcrm.StartWaitForm("Updating Fuel", "Loading...")
        theView.UpdateCurrentRow()
        Try
            ' CInt and CDec throw on a null or non-numeric cell, and the Catch then reports the
            ' error.
            Dim fuelId As Integer = CInt(dgvCostDBFuel.GetRowCellValue(e.RowHandle, colFuelId.FieldName))
            Dim fuelRate As Decimal = CDec(dgvCostDBFuel.GetRowCellValue(e.RowHandle, colFuelRate.FieldName))
            Dim cmdUpdate As New MySqlCommand("UPDATE cmoresli SET FuelRate = @FuelRate WHERE CmoResliEqpFuelType = @FuelId")
            cmdUpdate.Parameters.Add("@FuelRate", MySqlDbType.Decimal).Value = fuelRate
            cmdUpdate.Parameters.Add("@FuelId", MySqlDbType.Int32).Value = fuelId
            modPrirolio.UpdateDirectSql(cmdUpdate)
            ' Call the stored procedure to update the cost database fuel rates
            Using Connection As New MySqlConnection(modPrirolio.csPrirolio)
                Using Command As MySqlCommand = New MySqlCommand("Prirolio_UpdateCostDBFuelRates", Connection)
                    Command.CommandType = CommandType.StoredProcedure
                    Command.Parameters.Add("@p_FuelId", MySqlDbType.Int32).Value = Convert.ToInt32(dgvCostDBFuel.GetRowCellValue(e.RowHandle, colFuelId.FieldName))
                    Connection.Open()
                    Command.ExecuteNonQuery()
                End Using
            End Using
            ' Refilling the table brings in the rates just changed in the database.
            modPrirolio.FillDatatable(dtResourceLibrary, taResourceLibrary, False)
            bidcrm.StopWaitForm()
        Catch ex As Exception
            ' The wait form is also closed on failure, so it does not stay open behind the
            ' message.
            bidcrm.StopWaitForm()
            XtraMessageBox.Show("Error updating fuel rate: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    Private Sub btnSaveAndClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveAndClose.ItemClick
        With dgvCostDBFuel
            .PostEditor()
            bidcrm.StartWaitForm("Updating Fuel", "Loading...")
            ' Commits a pending edit to the bound table before the dialog closes.
            .UpdateCurrentRow()
        End With
        bidcrm.StopWaitForm()
        Me.Close()
    End Sub
End Class
