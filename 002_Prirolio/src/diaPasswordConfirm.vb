' Asks for a new password twice and closes with OK only when both entries are equal, so the caller
' can then read newPassword; a mismatch shows a warning instead. A separate button masks or
' unmasks both boxes together, with pwVisible tracking which state they are in.
Imports DevExpress.XtraEditors
Public Class diaPasswordConfirm
    Public dsUserPwUpdate As New DataSet
    Public dtUserPwUpdate As New DataTable
    Public taUserPwUpdate As New MySqlConnector.MySqlDataAdapter
    Public drUserPwUpdate As DataRow
    Public userEmail As String
    Public newPassword As String
    ''' <summary>
    ''' False means both boxes are masked; btnShowPassword_Click flips this value on every click.
    ''' </summary>
    Dim pwVisible As Boolean = False

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Stored before the comparison, so newPassword holds the first box's text even when the
        ' entries differ.
        newPassword = txtNewPassword.Text
        Dim cPassword As String = txtPassword.Text
        If newPassword = cPassword Then
            DialogResult = DialogResult.OK
            Me.Close()
        Else
            DialogResult = DialogResult.Cancel
            XtraMessageBox.Show("Passwords do not match.", "Change Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub diaPasswordConfirm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub btnShowPassword_Click(sender As Object, e As EventArgs) Handles btnShowPassword.Click
        ' Both boxes and the button icon change together, so they always share one state.
        If pwVisible = True Then
            txtNewPassword.PasswordChar = "*"
            txtPassword.PasswordChar = "*"
            pwVisible = False
            btnShowPassword.ImageOptions.SvgImage = My.Resources.Resources.security_visibility
        Else
            txtNewPassword.PasswordChar = ""
            txtPassword.PasswordChar = ""
            pwVisible = True
            btnShowPassword.ImageOptions.SvgImage = My.Resources.Resources.security_key
        End If
    End Sub
End Class
