''' <summary>
''' Ends the dialog with a result: every OK, Save-and-close and Cancel handler sets DialogResult and
''' then closes, whether it is a standard button or a DevExpress bar item, so the caller reads only
''' OK or Cancel.
''' </summary>
Public Class diaUserControl
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnDialogOK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDialogOK.ItemClick

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnDialogCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDialogCancel.ItemClick

        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub diaUserControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Calls StopWaitForm once the form has loaded.
        StopWaitForm()
    End Sub

    Private Sub btnSaveAndClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveAndClose.ItemClick
        ' Save-and-close returns the same OK as the OK buttons, so callers cannot tell them apart.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
