' Dialog that shows the import template grid in a layout restored from a caller-supplied stream,
' and returns OK or Cancel as its DialogResult.
Imports System.IO
Imports DevExpress.XtraBars

Public Class diaImportTemplate

    Private Sub btnOkDialog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOkDialog.ItemClick
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancelDialog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancelDialog.ItemClick
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Must be assigned before the form loads, because Load reads it.
    ''' </summary>
    Public LayoutStream As MemoryStream

    Private Sub diaImportTemplate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Called when the form is loaded

        ' Restore the Grid Layout
        Me.dgvImportTemplate.RestoreLayoutFromStream(LayoutStream)
        ' Rewinds the stream after the restore, so the caller can read the same layout again.
        LayoutStream.Seek(0, SeekOrigin.Begin)

    End Sub
End Class
