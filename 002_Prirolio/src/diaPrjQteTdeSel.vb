''' <summary>
''' Ends the dialog through two paired controls, a standard button and a DevExpress bar item for
''' each outcome. Both OK handlers set DialogResult.OK and only hide the form, leaving the instance
''' open after it returns. Both Cancel handlers set DialogResult.Cancel and close it.
''' </summary>
Public Class diaPrjQteTdeSel
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnDiaOk_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiaOk.ItemClick
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnDiaCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiaCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
