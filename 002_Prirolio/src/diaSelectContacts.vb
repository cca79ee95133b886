' Shows a contacts table supplied by the caller in a grid, adds a Boolean Selected column to it,
' and applies the caller's filter string. The caller must set dtSelectContacts, taSelectContacts
' and ActiveFilterString before the form loads. Refresh and new-contact actions clear the table
' and refill it through the adapter. Each OK or cancel control closes the form with the matching
' DialogResult.
Imports System.ComponentModel
Imports MySqlConnector
Imports DevExpress.XtraBars
Imports CaltaBex

Public Class diaSelectContacts
    Public dtSelectContacts As DataTable
    Public taSelectContacts As MySqlDataAdapter
    Public ActiveFilterString As String = ""

    Private Sub diaSelectContacts_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The column defaults to False, so each row starts unticked.
        Dim xSelected As New DataColumn("Selected", Type.GetType("System.Boolean"))
        xSelected.DefaultValue = False
        dtSelectContacts.Columns.Add(xSelected)
        grcSelectContacts.DataSource = dtSelectContacts
        dgvSelectContacts.ActiveFilterString = ActiveFilterString
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefresh.ItemClick
        RefreshContacts()
    End Sub

    Private Sub RefreshContacts()
        ' Clearing removes all rows, so any ticks made before a refresh are lost.
        dtSelectContacts.Clear()
        FillDatatable(dtSelectContacts, taSelectContacts, False)
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnNewContact_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNewContact.ItemClick
        AddNewContact()
        RefreshContacts()
    End Sub

    Private Sub btnDiaOK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDiaOK.ItemClick
        ' Commits the active cell edit and the focused row to the table, so a box ticked just
        ' before OK is included.
        dgvSelectContacts.PostEditor()
        dgvSelectContacts.UpdateCurrentRow()
        DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnDiaCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDiaCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
