' Holds a DataTable and a MySqlConnector data adapter as fields, and its Load handler runs no
' code.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports CaltaBex
Imports MySqlConnector

Public Class xucQuoteRequest
    Dim dtQuoteRequest As New DataTable
    Dim taQuoteRequest As New MySqlDataAdapter

    Private Sub xucQuoteRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub


End Class
