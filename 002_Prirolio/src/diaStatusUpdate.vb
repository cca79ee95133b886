' Returns a chosen status through newStatus, reporting OK only when the selection parses as an
' integer.
Imports DevExpress.XtraEditors

Public Class diaStatusUpdate
	Public newStatus As Integer = 0
	Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
		If Integer.TryParse(gluStatus.EditValue, newStatus) Then
			Me.DialogResult = DialogResult.OK
		Else
			XtraMessageBox.Show("No status was selected, no changes will be made.", "Update Status", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End If
		' Closes either way, so an empty selection also dismisses the dialog, with TryParse having
		' set newStatus to 0.
		Me.Close()
	End Sub

	Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
		Me.DialogResult = DialogResult.Cancel
		Me.Close()
	End Sub

End Class
