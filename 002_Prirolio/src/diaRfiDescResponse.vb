' Edits the description and response of one RFI row: both save buttons copy the two memo editors'
' text into dr_rfi and call prjRfi.UpdateRfi, so the caller must set both public fields first.
Imports DevExpress.XtraBars

Public Class diaRfiDescResponse
    Public prjRfi As xucRFI
    Public dr_rfi As DataRow
    Private Sub bbiClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles bbiClose.ItemClick
        Me.Close()
    End Sub
    Private Sub bbiSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles bbiSave.ItemClick
        dr_rfi("RfimaDe") = medRfiDesc.Text
        dr_rfi("RfimaResponse") = medRfiResponse.Text
        prjRfi.UpdateRfi()
    End Sub
    ''' <summary>
    ''' Repeats the bbiSave steps, then closes the dialog.
    ''' </summary>
    Private Sub bbiSaveAndClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles bbiSaveAndClose.ItemClick
        dr_rfi("RfimaDe") = medRfiDesc.Text
        dr_rfi("RfimaResponse") = medRfiResponse.Text
        prjRfi.UpdateRfi()
        Me.Close()
    End Sub
End Class
