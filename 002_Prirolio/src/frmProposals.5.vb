' Handles several user actions on the proposals form. Changing a proposal's status writes that
' status id into its project's status phase in the database and reloads the project table. A
' ribbon button assigns a customer PO to the items of the proposal grid or of the item grid,
' whichever has focus, then saves the items. Another button clears a scope's image and saves the
' scopes. Closing the form stores both grids' layouts. Handlers that read row data first commit
' pending grid edits or validate the focused row.
Imports DevExpress.Docs.Model.Core
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex

Partial Public Class frmProposals
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub dgvProposals_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles _
        dgvProposals.CellValueChanged

        ' Only edits to the status column reach the database; other column changes are left to the
        ' normal grid saving.
        If e.Column.FieldName = "PrjProStId" Then
            '--- Proposal status changed: change the applicable project status phase.
            dgvProposals.PostEditor()
            dgvProposals.UpdateCurrentRow()
            Dim prj As Integer = Convert.ToInt32(dgvProposals.GetRowCellValue(e.RowHandle, "PrjMaId"))
            ' The chosen status id is written unchanged as the project's status phase, e.g.
            ' picking status 3 sets PrjStPhId to 3.
            Dim prs As Integer = Convert.ToInt32(e.Value)

            ' Define the SQL query
            Dim sqlQuery As String = "
            UPDATE prjma prj
            SET prj.PrjStPhId = @StatusPhaseId
            WHERE prj.PrjMaId = @Project
              AND prj.PrjStPhId <> @StatusPhaseId;"

            ' Create and configure the MySQL connection and command
            Using con As New MySqlConnection(csPrirolio)
                ' The <> condition in the query leaves the row untouched when the project already
                ' has that phase, so repeating the same choice changes nothing.
                Using cmd As New MySqlCommand(sqlQuery, con)
                    cmd.Parameters.AddWithValue("@Project", prj)
                    cmd.Parameters.AddWithValue("@StatusPhaseId", prs)
                    ' Open the connection and execute the command
                    con.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            ' Reloads the project table so the project view shows the phase just written in the
            ' database.
            FillDatatable(dtPrj, taPrj, False)
        End If
    End Sub

    Private Sub btnEditProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles _
        btnEditProject.ItemClick

        OpenProjectEditDialog(prjNu)
    End Sub

    Private Sub btnAssignCustomerPO_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles _
        btnAssignCustomerPO.ItemClick
        ' ensure the editor is saved to the dataTable
        PostAndUpdateCurrentRows()

        ' The control holding focus picks the branch, so the PO goes to the items of whichever
        ' grid the user last used.
        Dim focused As String = ActiveControl?.Name
        Dim customerPO As String = ""

        Select Case focused
            Case grcProposals.Name
                ' Prompt display grcProposals, prompt user for customer PO to assign 
                customerPO = XtraInputBox.Show("Customer PO:", "Assign Customer PO", customerPO)
                If customerPO Is Nothing Then
                    ' user cancelled
                    Return
                End If
                ' propagate the customer PO to all proposal items
                For r As Integer = 0 To dgvProposalItems.RowCount - 1
                    If r >= 0 Then
                        Dim line As DataRow = dgvProposalItems.GetDataRow(r)
                        If Not line Is Nothing Then
                            line("CustomerPO") = customerPO
                        End If
                    End If
                Next
            Case grcProposalItems.Name
                ' Ensure there is a proposal item selected to assign the Customer PO number to that item
                If Not ValidateGridRow(dgvProposalItems, "Assign Customer PO", True) Then Return
                ' pre-populate with existing customer PO if applicable.
                Dim row As DataRow = dgvProposalItems.GetFocusedDataRow
                If Not row Is Nothing Then
                    If Not IsDBNull(row("CustomerPO")) Then
                        customerPO = row("CustomerPO").ToString()
                    End If
                End If
                ' The prompt starts from the focused item's existing PO, or is empty when that
                ' item has none.
                customerPO = XtraInputBox.Show("Customer PO:", "Assign Customer PO", customerPO)
                If customerPO Is Nothing Then
                    ' user cancelled
                    Return
                End If
                Dim rows() As Integer = dgvProposalItems.GetSelectedRows()

                ' Track modified rows
                Dim modifiedCount As Integer = 0

                ' If no rows are selected, default to the focused row
                If rows.Length = 0 Then
                    ' With no selection the focused row is used; a negative handle such as a
                    ' new-item row is skipped below, leaving the count at zero.
                    rows = {dgvProposalItems.FocusedRowHandle}
                End If

                For Each r2 As Integer In rows
                    If r2 >= 0 Then
                        ' Avoid invalid rows
                        Dim line As DataRow = dgvProposalItems.GetDataRow(r2)
                        If line IsNot Nothing Then
                            line("CustomerPO") = customerPO
                            modifiedCount += 1
                        End If
                    End If
                Next
                ' Returning here skips the save, since no item row was changed.
                If modifiedCount = 0 Then
                    XtraMessageBox.Show("No proposal items were selected, please select a proposal item and try again.",
                                        "Assign Customer PO")
                    Return
                End If
            Case Else
                XtraMessageBox.Show("Please select a proposal or a proposal item to assign a customer PO.",
                                    "Assign Customer PO", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
        End Select
        ' Only paths that actually assigned a PO reach this point; cancelling and the warning case
        ' return before saving.
        UpdateProposalItems()
    End Sub

    Private Sub btnRemoveImage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles _
        btnRemoveImage.ItemClick

        If Not ValidateGridRow(dgvPrjScopes, "Remove Image", True) Then Return
        Dim row As DataRow = dgvPrjScopes.GetFocusedDataRow
        ' ValidateGridRow above ensures a row is focused, so only a missing image needs checking
        ' here.
        If IsDBNull(row("DocMaBlob")) Then
            XtraMessageBox.Show("No image assigned to this scope", "Remove Image")
            Return
        End If
        Try
            ' Clearing the blob in the row and then saving the scopes removes the image from
            ' storage; any error is shown to the user instead of closing the form.
            row("DocMaBlob") = DBNull.Value
            UpdatePrjScopes()
        Catch ex As Exception
            XtraMessageBox.Show("Unable to remove image: " & ex.Message, "View Image")
        End Try

    End Sub

#Region "Form Events"

    Private Sub frmProposals_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Each grid keeps its own layout id, so the two grids' column setups are stored
        ' separately.
        SaveGridLayout(dgvProposals, proposalLayoutId, True)
        SaveGridLayout(dgvProposalItems, itemLayoutId, True)
    End Sub

#End Region

End Class
