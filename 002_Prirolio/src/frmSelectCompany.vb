' Form that binds its grid to MySqlConnections.DT_AddCoMa on load and closes with an OK or Cancel
' result from the matching bar button.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid

Public Class frmSelectCompany
    Private Sub btnOK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOK.ItemClick
        ' DialogResult is set before Close, so a caller using ShowDialog can read which button
        ' closed the form.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    Private Sub btnCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close
    End Sub
    Private Sub frmSelectCompany_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        grcSelectCompany.DataSource = MySqlConnections.DT_AddCoMa
    End Sub
End Class
