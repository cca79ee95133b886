''' <summary>
''' Lets a modal caller learn whether the user confirmed or dismissed the form. The two DevExpress
''' bar items and the two plain buttons each set DialogResult to OK or Cancel and then close the
''' form, so ShowDialog returns that value. Toolbar and button paths give the same outcome for the
''' same choice.
''' </summary>
Public Class diaCalcEdit

    Private Sub btnDialogOk_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDialogOk.ItemClick
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnDialogCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDialogCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub LabelControl1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CalcEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit1.EditValueChanged

    End Sub

End Class
