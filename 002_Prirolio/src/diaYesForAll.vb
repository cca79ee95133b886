''' <summary>
''' Asks a yes/no question with a Yes-to-all choice; callers read DialogResult together with the
''' public YesToAll flag.
''' </summary>
Public Class diaYesForAll
    Public YesToAll As Boolean

    Private Sub btnYesAll_Click(sender As Object, e As EventArgs) Handles btnYesAll.Click
        YesToAll = True
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        YesToAll = False
        ' Without Close, this relies on a form shown with ShowDialog closing itself once
        ' DialogResult is set.
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs) Handles btnNo.Click
        ' No leaves YesToAll unchanged, so it stays False unless something set it earlier.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub
End Class
