' Loads every row of EosAssemblies through the dcSage connection into dtAssemblies when the form
' loads, then shows that table in the grcSageDbAssy grid, so the grid displays exactly what the
' query returned.
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient

Public Class frmSageDbAssy

#Region " Ctor "

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

#End Region

#Region " Variables "

    Public dcSage As New SqlClient.SqlConnection
    Dim dsAssemblies As New DataSet
    Dim dtAssemblies As New DataTable
    Dim taAssemblies As New SqlDataAdapter
    Dim dtAssyDetails As New DataTable
    Dim taAssyDetails As New SqlDataAdapter

#End Region

#Region " Form Control "

    Private Sub grcSageDbAssy_Click(sender As Object, e As EventArgs) Handles grcSageDbAssy.Click

    End Sub

    Private Sub frmSageDbAssy_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim strAssy As String = "SELECT * FROM EosDev.dbo.EosAssemblies"

        SqlServer.LoadSqlServerDataTable(dtAssemblies, taAssemblies, strAssy, dcSage)

        ' A DataTable can belong to only one DataSet, so this Add throws if dtAssemblies has
        ' already been added to any DataSet.
        dsAssemblies.Tables.Add(dtAssemblies)

        grcSageDbAssy.DataSource = dtAssemblies

    End Sub

#End Region

End Class
