' Edits the operating-rate breakdown of one equipment resource in a vertical grid, against either
' the library table or a project table depending on FormType. The caller sets FormType and
' equipmentId before showing the dialog, and Load fetches the matching row into dtEquipRate and
' binds it. Each committed cell change recomputes fuel cost and the total rate from the cost
' columns and writes them back into that row. OK saves the table and, for a project row, can copy
' the costs and rate onto the library row found in dtResourceLibrary.
Imports CaltaBex

Public Class diaEditEquipment
    ' Data
    Public equipmentId As Integer ' CmoResLiUi or CmoResMaId based on FormType
    ''' <summary>
    ''' Holds the single equipment row being edited; the same adapter that loads it saves it again
    ''' in OkDialog.
    ''' </summary>
    Dim dtEquipRate As New DataTable
    Dim taEquipRate As New MySqlConnector.MySqlDataAdapter
    Public drLibrary As DataRow
    Dim drEqp As DataRow
    ' Rate
    Public EquipRate As Decimal = 0
    Public FormType As String  ' Library or Project
    Public PrjRate As Decimal = 0
    Dim LibraryRate As Decimal = 0
    Dim ResourceName As String = String.Empty

    Private Sub diaResLibEqpOp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Select Case FormType  ' Library or Project
            Case "Library"
                Dim stSql As String = "SELECT * FROM cmoresli WHERE CmoResLiUi=" & equipmentId
                LoadDataTable(dtEquipRate, taEquipRate, stSql, True)
                FillDatatable(dtEquipRate, taEquipRate, False)
                ' The query selects by one id, so only the first returned row is edited and
                ' recalculated.
                drEqp = dtEquipRate.Rows(0)
                vgdEquipmentRates.DataSource = dtEquipRate
                ResourceName = drEqp("CmoResLiDe")
                Me.Text = "Edit Equipment - " & ResourceName
            Case "Project"
                Dim stSql As String = "SELECT * FROM cmoresma WHERE CmoResMaId=" & equipmentId
                LoadDataTable(dtEquipRate, taEquipRate, stSql, True)
                drEqp = dtEquipRate.Rows(0)
                Dim resId As Integer = drEqp("CmoResLiId")
                ' Rows.Find searches by the primary key of dtResourceLibrary, giving the library
                ' row this project resource came from; OkDialog writes back to it.
                drLibrary = dtResourceLibrary.Rows.Find(resId)
                ResourceName = drLibrary("CmoResLiDe")
                Me.Text = "Edit Equipment - " & ResourceName
                vgdEquipmentRates.DataSource = dtEquipRate
                ' Project rows keep their total in CmoResRate, so the total row is rebound to the
                ' column that CalcEqpOpRate writes for Project.
                rowRateTotal.Properties.FieldName = "CmoResRate"
                rowOwned.Visible = False
        End Select
        ' Fuel Type
        With gluFuelType
            .DataSource = dtLibFuel
            .ValueMember = "CmoResLiFuelId"
            .DisplayMember = "CmoResLiFuelDesc"
            DefaultRepGridItemLookup(gluFuelType, False)
            .View.Columns("CmoResLiFuelDesc").Visible = True
            .View.Columns("CmoResLiFuelDesc").Caption = "Fuel Type"
        End With
    End Sub

    Private Function GetDecimalValue(edit As DevExpress.XtraEditors.BaseEdit) As Decimal
        Return ValidateDecimal(edit.EditValue)
    End Function
    ''' <summary>
    ''' Linear search of dtLibFuel by id; an unknown fuel type returns 0, so the fuel cost becomes
    ''' 0.
    ''' </summary>
    Private Function GetFuelRate(fuelType As Integer) As Decimal
        For Each row As DataRow In dtLibFuel.Rows
            If Convert.ToInt32(row("CmoResLiFuelId")) = fuelType Then
                Return ValidateDecimal(row("CmoResLiFuelRate"))
            End If
        Next
        Return 0D
    End Function
    Private Function GetFuelTypeDescription(fuelType As Integer) As String
        For Each row As DataRow In dtLibFuel.Rows
            If Convert.ToInt32(row("CmoResLiFuelId")) = fuelType Then
                Return row("CmoResLiFuelDesc").ToString()
            End If
        Next
        Return String.Empty
    End Function
    Private Sub CalcEqpOpRate()

        ' drEqp is set only in Load, so a change event raised before it exists does nothing.
        If drEqp Is Nothing Then Exit Sub

        Dim fuelType As Integer = CInt(drEqp("CmoResLiEqpFuelType"))
        Dim fuelRate As Decimal = GetFuelRate(fuelType)
        Dim fuelCons As Decimal = ValidateDecimal(drEqp("CmoResLiEqpFuelCons"))
        ' For example, a fuel rate of 1.50 and a consumption of 12 give a fuel cost of 18.00.
        Dim fuelCost As Decimal = fuelRate * fuelCons

        ' The looked-up rate is stored in the row so the grid shows the rate used for the fuel
        ' cost.
        drEqp("FuelRate") = fuelRate
        drEqp("CmoResLiEqpFuelCost") = fuelCost

        ' With fuel 18, own 40, repair 5, maintenance 7 and wear 3, the rate is 73.
        EquipRate = fuelCost _
                  + ValidateDecimal(drEqp("CmoResLiEqpOwnCost")) _
                  + ValidateDecimal(drEqp("CmoResLiEqpRepCost")) _
                  + ValidateDecimal(drEqp("CmoResLiEqpMaintCost")) _
                  + ValidateDecimal(drEqp("CmoResLiEqpWearCost"))

        'Update rate in datatable
        Select Case FormType  ' Library or Project
            Case "Library"
                drEqp("CmoResLiBr") = EquipRate
                ' Project
            Case "Project"
                drEqp("CmoResRate") = EquipRate
        End Select


    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs)
        OkDialog()
    End Sub
    Private Sub OkDialog()
        ' Close the Cell to Update the Data row on the Datatable
        vgdEquipmentRates.PostEditor()
        vgdEquipmentRates.CloseEditor()
        vgdEquipmentRates.UpdateFocusedRecord()
        UpdateDatatable(dtEquipRate, taEquipRate, "")
        ' Project - Update Library
        Select Case FormType  ' Library or Project
            Case "Library" 'Library

            Case "Project" 'Project
                ' On Yes, the edited costs, fuel settings and project total are copied onto the
                ' library row, which is then passed to ALVARIAValues and UpdateLibResources.
                If DevExpress.XtraEditors.XtraMessageBox.Show("Do you want to Update Library also?", "Rate Update", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                    drLibrary("CmoResLiBr") = drEqp("CmoResRate")
                    drLibrary("CmoResLiEqpOwnCost") = drEqp("CmoResLiEqpOwnCost")
                    drLibrary("CmoResLiEqpMaintCost") = drEqp("CmoResLiEqpMaintCost")
                    drLibrary("CmoResLiEqpRepCost") = drEqp("CmoResLiEqpRepCost")
                    drLibrary("CmoResLiEqpWearCost") = drEqp("CmoResLiEqpWearCost")
                    drLibrary("CmoResLiEqpFuelCons") = drEqp("CmoResLiEqpFuelCons")
                    drLibrary("CmoResLiEqpFuelType") = drEqp("CmoResLiEqpFuelType")
                    ALVARIAValues(drLibrary, False)
                    UpdateLibResources()
                End If
        End Select
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        CancelDialog()
    End Sub
    ''' <summary>
    ''' Cancel writes nothing through the adapter, so edits held only in dtEquipRate are not saved.
    ''' </summary>
    Private Sub CancelDialog()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCalculator_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalculator.ItemClick
        Process.Start("calc.exe")

    End Sub

    Private Sub btnOkDialog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOkDialog.ItemClick
        OkDialog()
    End Sub

    Private Sub btnCancelDialog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancelDialog.ItemClick
        CancelDialog()
    End Sub

    ''' <summary>
    ''' Each committed cell edit recalculates the rate, keeping the total in step with the cost
    ''' cells.
    ''' </summary>
    Private Sub vgdEquipmentRates_CellValueChanged(sender As Object, e As DevExpress.XtraVerticalGrid.Events.CellValueChangedEventArgs) Handles vgdEquipmentRates.CellValueChanged
        CalcEqpOpRate()
    End Sub
End Class
