''' <summary>
''' Lists resource utilization in a grid whose resource column uses a shared dropdown editor;
''' opening a project reads the focused row's project id, closes this form, then opens that
''' project's cost model.
''' </summary>
Public Class frmResourceUtilization

    Private Sub frmResourceUtilization_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        colCmoResLiId.ColumnEdit = DropDowns.rilResLibCodeDesc
    End Sub

    Private Sub btnOpenProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpenProject.ItemClick

        Dim selectProject As Integer = dgvResourceUtization.GetFocusedRowCellValue(colPrjMaId)

        ' The project id is captured first, so closing the form does not lose the selection passed
        ' to OpenCostModel.
        Call Me.Close()

        Call OpenCostModel(selectProject, 0, 0)

    End Sub
End Class
