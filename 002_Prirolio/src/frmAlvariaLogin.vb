' Login dialog that fills its fields from saved application settings, writes user name, password
' and tunnel choice back to settings when the login button is clicked, and wipes the stored
' credentials on close unless the save-password box is checked. The password reaches disk only
' when that box is checked, yet stays in memory for the rest of the session.
Imports DevExpress.Utils
Public Class frmAlvariaLogin
    Const INI_FILE As String = "login.ini"
    Private appCancel As Boolean = False

    Private Sub frmAlvariaLogin_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed

    End Sub

    Private Sub frmAlvariaLogin_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If cbxPassword.Checked = True Then
            Return
        End If
        My.Settings.alvariaSavePassword = False
        My.Settings.alvariaPassword = ""
        My.Settings.UserName = ""
    End Sub

    Private Sub frmAlvariaLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Fields stay empty unless a password was saved, so the tunnel box also keeps its designer
        ' default in that case.
        If My.Settings.alvariaSavePassword Then
            cbxPassword.Checked = My.Settings.alvariaSavePassword
            txtPassword.Text = My.Settings.alvariaPassword
            txtLogin.Text = My.Settings.UserName
            cbxTunnel.CheckState = MySqlConnections.AlvariaTunnel
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        Me.DialogResult = DialogResult.Cancel
        StandardModule.mainForm.Close()
        StandardModule.mainForm.Dispose()
        Me.Close()
    End Sub

    Private Sub btnLoginDev_CheckedChanged(sender As Object, e As EventArgs) Handles btnAlvariaLogin.Click
        My.Settings.alvariaSavePassword = cbxPassword.Checked
        My.Settings.alvariaPassword = txtPassword.Text
        My.Settings.UserName = txtLogin.Text
        ' An indeterminate tunnel box counts as unchecked.
        If cbxTunnel.CheckState = CheckState.Checked Then
            MySqlConnections.AlvariaTunnel = CheckState.Checked
        Else
            MySqlConnections.AlvariaTunnel = CheckState.Unchecked
        End If

        Dim typedPassword As String = My.Settings.alvariaPassword
        ' Save writes an empty password when saving is off; the typed value is then put back so
        ' later code in this session still reads it.
        If Not cbxPassword.Checked Then
            My.Settings.alvariaPassword = ""
        End If
        My.Settings.Save()
        My.Settings.alvariaPassword = typedPassword

    End Sub

    Private Sub btnAlvariaCancel_Click(sender As Object, e As EventArgs) Handles btnAlvariaCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub txtPassword_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPassword.ButtonClick

        ' Clicking the editor button toggles between masked and plain text.
        If txtPassword.Properties.PasswordChar = "*" Then
            txtPassword.Properties.PasswordChar = Nothing
        Else
            txtPassword.Properties.PasswordChar = "*"
        End If
    End Sub
End Class
