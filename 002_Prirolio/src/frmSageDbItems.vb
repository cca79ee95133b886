Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient

Public Class frmSageDbItems
    Public dcSage As New SqlConnection

#Region "Dataset"

    Dim dtSageItems As New DataTable
    Dim taSageItems As New SqlDataAdapter

#End Region

    Private GridLayoutId As Object 'currently must be an integer if the project use GlobalRowIdentifier else the layout has to be on the Name

    Private Sub frmSageDbItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim SqlSageItems As String

        ' Grid columns bind by FieldName, so dbo.Item column names must match the designer's
        ' FieldName values, or those columns show empty.
        SqlSageItems = "SELECT * FROM dbo.Item"
        LoadSqlServerDataTable(dtSageItems, taSageItems, SqlSageItems, dcSage)

        grcItems.DataSource = dtSageItems
        ' Applied after binding, so the layout meets the loaded columns.
        SystemGridLayout(dgvItems, GridLayoutId)
    End Sub
    Private Sub frmSageDbItems_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        SaveGridLayout(dgvItems, GridLayoutId, True)
    End Sub
End Class
