' Binds a grid of project soft costs to the shared soft-cost object, sets up its lookup editors
' and writes edits back. A commit or delete in either the main grid or the items grid saves both
' soft costs and soft-cost items. A commit in the main grid also recalculates soft costs and then
' the project master through the cost model. Both public object fields must be assigned before
' Load runs, because Load binds to their table at once and the main-grid row handler calls the
' cost model.
Imports CaltaBex

Partial Public Class xucSoftCosts

    Public clsProjectSoftCosts As clsProjectSoftCost
    Public clsCostModel As ClsPrjCmo
    ''' <summary>
    ''' Set to True by CellValueChanged when a value, a calculation basis, the calculation type or
    ''' the calculation item changes, marking that totals may need recalculating.
    ''' </summary>
    Dim UpdateAddonCalculations As Boolean = False
    Public rilPayItem As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit

    Private Sub xucSoftCosts_Load(sender As Object, e As EventArgs) Handles Me.Load

        grcProjectSoftCost.DataSource = clsProjectSoftCosts.dtProjectSoftCost

        ' Each call fills a lookup table and its repository editor. Only the type and
        ' calculation-type editors are attached to grid columns below.
        SetupPrirolioEntity(30, dtProjectSoftCostType, taProjectSoftCostType, rilProjectSoftCostType, "")
        SetupPrirolioEntity(31, dtProjectSoftCostCalcType, taProjectSoftCostCalcType, rilProjectSoftCostCalcType, "")
        SetupPrirolioEntity(32, dtProjectSoftCostItem, taProjectSoftCostItem, rilProjectSoftCostItem, "")

        colProjectSoftCostType.ColumnEdit = rilProjectSoftCostType
        colProjectSoftCostCalcType.ColumnEdit = rilProjectSoftCostCalcType

        With dgvProjectSoftCost
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            ' On the main view this lambda runs alongside the RowUpdated method declared with
            ' Handles, so a main-row commit calls UpdateSoftCosts twice.
            AddHandler .RowUpdated, Sub() UpdateGridData()
            AddHandler .RowDeleted, Sub() UpdateGridData()
        End With

        With dgvProjectSoftCostItems
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            AddHandler .RowUpdated, Sub() UpdateGridData()
            AddHandler .RowDeleted, Sub() UpdateGridData()
        End With

    End Sub

    Private Sub UpdateGridData()

        ' Headers are saved before items.
        clsProjectSoftCosts.UpdateSoftCosts()
        clsProjectSoftCosts.UpdateSoftCostItems()

    End Sub

    Private Sub dgvProjectSoftCostOns_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles dgvProjectSoftCost.ValidateRow

        If dgvProjectSoftCost.IsNewItemRow(e.RowHandle) Then
            ' The identifier is assigned during validation, so the new row already carries it when
            ' the grid commits it.
            DevGridNewRowAutoId(clsProjectSoftCosts.dtProjectSoftCost, sender, e.RowHandle)
        End If

    End Sub

    Private Sub dgvProjectSoftCostOns_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvProjectSoftCost.CellValueChanged

        Select Case e.Column.Name

            Case colProjectSoftCostValue.Name
                UpdateAddonCalculations = True

            Case colProjectSoftCostCalcBasisLabor.Name
                UpdateAddonCalculations = True

            Case colProjectSoftCostCalcBasisEquip.Name
                UpdateAddonCalculations = True

            Case colProjectSoftCostCalcBasisMaterial.Name
                UpdateAddonCalculations = True

            Case colProjectSoftCostCalcBasisSubcontract.Name
                UpdateAddonCalculations = True

            Case colProjectSoftCostCalcBasisOther.Name
                UpdateAddonCalculations = True

            Case colProjectSoftCostCalcType.Name
                UpdateAddonCalculations = True

            Case colProjectSoftCostCalcItem.Name
                ' Choosing calculation item 2 deletes every child row under the
                ' ProjectSoftCost_Items relation and saves that deletion immediately, without
                ' waiting for the row commit.
                If e.Value = 2 Then
                    Dim view2 As DataRow = dgvProjectSoftCost.GetDataRow(e.RowHandle)
                    Dim row As DataRow
                    For Each row In view2.GetChildRows("ProjectSoftCost_Items")
                        row.Delete()
                    Next

                    UpdateGridData()
                    UpdateAddonCalculations = True
                End If

        End Select

    End Sub

    Private Sub dgvProjectSoftCostOns_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvProjectSoftCost.RowUpdated
        clsProjectSoftCosts.UpdateSoftCosts()
        ' The edited rows are saved first, so the soft-cost calculation and the following project
        ' recalculation work on the committed values.
        clsProjectSoftCosts.CalculateSoftCost()

        clsCostModel.CalcPrjMaster(False, "", False)
        StopWaitForm()
    End Sub

    Private Sub dgvProjectSoftCostOns_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles dgvProjectSoftCost.CustomDrawCell

        If e.Column.Name = colProjectSoftCostValue.Name Then
            ' For calculation type 3, only the displayed text of the value and type cells is
            ' blanked; the stored values stay in the row.
            If dgvProjectSoftCost.GetRowCellValue(e.RowHandle, colProjectSoftCostCalcType) = 3 Then
                e.DisplayText = ""
            End If
        End If

        If e.Column.Name = colProjectSoftCostType.Name Then
            If dgvProjectSoftCost.GetRowCellValue(e.RowHandle, colProjectSoftCostCalcType) = 3 Then
                e.DisplayText = ""
            End If
        End If
    End Sub

    Private Sub dgvProjectSoftCostOns_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvProjectSoftCost.InitNewRow
        ' A new row receives a sequence number computed from the ProjectSoftCostSequence values
        ' already in the table, so the user does not have to enter one.
        Dim newval As Integer = GetMaxValDT(clsProjectSoftCosts.dtProjectSoftCost, "ProjectSoftCostSequence", 10, 10)
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender
        View.SetRowCellValue(e.RowHandle, Me.colProjectSoftCostSequence, newval)
    End Sub

    Private Sub dgvProjectSoftCostOns_MasterRowExpanded(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomMasterRowEventArgs) Handles dgvProjectSoftCost.MasterRowExpanded

    End Sub

End Class
