' Lets two toolbar buttons end the dialog, returning OK or Cancel to the code that showed it.
Option Explicit On


Public Class diaPayItemSelection
    Private Sub diaOK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles diaOK.ItemClick
        ' On a modally shown form, assigning DialogResult closes it and becomes ShowDialog's
        ' return value.
        Dialogresult = DialogResult.OK
    End Sub


    Private Sub btnCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick
        DialogResult = DialogResult.Cancel
    End Sub
End Class
