''' <summary>
''' Opens the cost model for the focused project when the toolbar button is clicked, after posting
''' grid edits and validating the row.
''' </summary>
Public Class frmTemplates

    Private Sub btnCostModel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostModel.ItemClick
        Call PostGridChanges(Me.dgvProjects)
        Dim dgvBid As DevExpress.XtraGrid.Views.Grid.GridView = Me.grcProjects.FocusedView
        If ValidateGridRow(dgvBid, e.Item.Caption, True) Then
            ' The project id is read from dgvProjects, even when the view validated above was a
            ' different focused view of grcProjects.
            Dim projectToOpen As Integer = Me.dgvProjects.GetFocusedRowCellValue(colPrjMaId)
            Call OpenCostModel(projectToOpen, 0, 0)
        End If

    End Sub
End Class
