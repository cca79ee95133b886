''' <summary>
''' Modal date-picker dialog: OK and Cancel set DialogResult before closing so the caller can tell
''' them apart, while Today and next-year buttons change the date held in calEdit.
''' </summary>
Public Class diaDatePicker

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnToday_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnToday.Click
        ' DateTime.Now includes the current time of day.
        Me.calEdit.DateTime = DateTime.Now
    End Sub

    Private Sub btnNextYear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNextYear.Click
        ' AddYears moves 29 February to 28 February in a non-leap year.
        Me.calEdit.DateTime = Me.calEdit.DateTime.AddYears(1)
    End Sub

End Class
