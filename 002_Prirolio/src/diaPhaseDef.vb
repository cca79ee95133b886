''' <summary>
''' Dialog for editing the standard phase list (table prjphdef) and copying chosen entries into the
''' project phases held by clsCostModel. On load, LoadData fills DT_PhaseDef through TA_PhaseDef,
''' and grid row updates and deletions write straight back through that same adapter. Either OK
''' control calls ImportPhases, which adds a new row to clsCostModel.dtPhase for each selected
''' standard phase and then closes the form. clsCostModel must be set by the caller before OK is
''' pressed.
''' </summary>
Public Class diaPhaseDef
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Private DS_PhaseDef As New DataSet
    Public clsCostModel As ClsPrjCmo
    Private DT_PhaseDef As New DataTable
    Private DT_Phase As New DataTable
    Private TA_PhaseDef As New MySqlConnector.MySqlDataAdapter
    Private TA_Phase As New MySqlConnector.MySqlDataAdapter
    Public cmd_Phase_Update As New MySqlConnector.MySqlCommand
    Public cmd_PhaseDef_Update As New MySqlConnector.MySqlCommand
    Public editMode As Boolean = True
    Public prjNu As Integer
    Private Sub SetupGrid()
        Me.Text = "Standard Phases"
        Dim cmdText As String = "SELECT * from prjphdef"
        ' TA_PhaseDef is filled here and reused by UpdateDefPhases, so the table and the adapter
        ' have to stay paired.
        LoadData(DS_PhaseDef, DT_PhaseDef, TA_PhaseDef, cmdText, "prjphdef", True)
        grcDefPhases.DataSource = DT_PhaseDef

        DefaultValuesPhaseDef()
        ' These handlers are attached in code rather than with Handles, and they only take effect
        ' once SetupGrid has run from Load.
        AddHandler dgvDefPhases.KeyDown, AddressOf devGridDeleteKey
        ' RowUpdated and RowDeleted share one handler, so each committed edit or deletion is saved
        ' at once instead of on OK.
        AddHandler dgvDefPhases.RowUpdated, AddressOf UpdateDefPhases
        AddHandler dgvDefPhases.RowDeleted, AddressOf UpdateDefPhases
    End Sub
    Private Sub DefaultValuesPhaseDef()
        DefALVARIAValues(DT_PhaseDef)
    End Sub
    Private Sub UpdateDefPhases()
        CaltaBex.modPrirolio.UpdateDatatable(DT_PhaseDef, TA_PhaseDef, "")
    End Sub
    Private Sub diaPhaseDef_Load(sender As Object, e As EventArgs) Handles Me.Load
        SetupGrid()
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub ImportPhases()
        With dgvDefPhases
            ' Negative handles, such as group rows or the new-item row, have no DataRow and are
            ' skipped.
            Dim dtRows As New ArrayList
            Dim selectedRowHandles As Integer() = .GetSelectedRows
            For i As Integer = 0 To selectedRowHandles.Length - 1
                Dim selectedRowHandle As Integer = selectedRowHandles(i)
                If selectedRowHandle >= 0 Then
                    dtRows.Add(.GetDataRow(selectedRowHandle))
                End If
            Next
            Try
                ' The Finally ensures EndUpdate runs even if a row throws, so the grid never stays
                ' locked.
                .BeginUpdate()

                For i As Integer = 0 To dtRows.Count - 1
                    Dim row As DataRow = dtRows(i)
                    With row
                        Dim PrjPhId As Integer = GetMaxValue("prjph", "PrjPhId", 10000)
                        ' A DBNull in any of these three columns throws on conversion, which stops
                        ' the remaining rows.
                        Dim PrjPhDefId As Integer = .Item("PrjPhDefId")
                        Dim PrjPhDe As String = .Item("PrjPhDefDesc")
                        Dim PrjPhSort As Integer = .Item("PrjPhDefSort")

                        Dim newPhase As DataRow = clsCostModel.dtPhase.NewRow
                        newPhase.Item("PrjPhId") = PrjPhId
                        newPhase.Item("PrjPhDefId") = PrjPhDefId
                        newPhase.Item("PrjPhDe") = PrjPhDe
                        newPhase.Item("PrjPhSort") = PrjPhSort
                        Call AssignALVARIAValues(newPhase)

                        clsCostModel.dtPhase.Rows.Add(newPhase)
                        ' Each new phase goes to UpdatePhases before the next PrjPhId is requested
                        ' by the following pass.
                        clsCostModel.UpdatePhases()
                    End With
                Next
            Finally
                .EndUpdate()
            End Try
        End With
    End Sub

    Private Sub dgvDefPhases_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles dgvDefPhases.ValidatingEditor
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim row As DataRow = view.GetFocusedDataRow()
        ' This runs on every editor validation, so the new-item row gets its PrjPhDefId reassigned
        ' for each cell edited before it is committed.
        If view.IsNewItemRow(view.FocusedRowHandle) = True Then
            row("PrjPhDefId") = GetMaxValue("prjphdef", "PrjPhDefId", 10000)
            Call AssignALVARIAValues(row)
        Else
            Call AlvariaMoByValuesDataRow(row)
        End If
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ImportPhases()
        ' The form closes without setting DialogResult.
        Me.Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        ' Deleting raises RowDeleted, so the removal is written through UpdateDefPhases.
        dgvDefPhases.DeleteSelectedRows()
    End Sub
    Private Sub btnOkDialog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOkDialog.ItemClick
        ImportPhases()
        Me.Close()
    End Sub

    Private Sub btnCancelDialog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancelDialog.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
