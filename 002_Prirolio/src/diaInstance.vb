' Lets the user pick an instance from a lookup bound to dtUserCompanies, with the default from
' dtPrirolioUser preselected. The choice is then kept in curInstance and in the saved
' LoginInstance setting before the dialog closes.
Imports DevExpress.XtraEditors
Imports CaltaBex

Public Class diaInstance

    Private Sub diaInstance_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        With lueUserCompanies.Properties
            .DataSource = dtUserCompanies
            .ValueMember = "InstanceId"
            .DisplayMember = "InstanceDesc"
        End With

        If dtUserCompanies.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Only the first user row is read, and the lookup shows it only if it matches an
        ' InstanceId.
        Dim strInstance As String = CStr(dtPrirolioUser.Rows(0)("UserDefInstance"))
        lueUserCompanies.EditValue = strInstance

    End Sub

    Private Sub btnSelectInstance_Click(sender As Object, e As EventArgs) Handles btnSelectInstance.Click

        'Prevent from logging in if no instance is selected.
        If lueUserCompanies.EditValue Is Nothing OrElse IsDBNull(lueUserCompanies.EditValue) Then
            XtraMessageBox.Show("No Instance selected, please select an instance and try again.")
            ' Exit code 1 ends the whole application instead of returning to the dialog.
            Environment.Exit(1)
        End If

        'Set and store selected Instance as current User Instance
        curInstance = CStr(lueUserCompanies.EditValue)
        My.Settings.LoginInstance = curInstance
        My.Settings.Save()
        Me.Close()

    End Sub

End Class
