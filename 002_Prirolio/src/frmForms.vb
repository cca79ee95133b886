Imports MySqlConnector

''' <summary>
''' The program's forms (table forms: id, name) that command buttons are assigned to; rows are
''' edited in the grid and saved with Save.
''' </summary>
Public Class frmForms
    Private dtForms As New DataTable
    Private taForms As New MySqlDataAdapter

    Private Sub frmForms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDataTable(dtForms, taForms, "SELECT * FROM forms ORDER BY name", True)
        grcForms.DataSource = dtForms
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        dgvForms.PostEditor()
        dgvForms.UpdateCurrentRow()
        UpdateDatatable(dtForms, taForms)
    End Sub
End Class
