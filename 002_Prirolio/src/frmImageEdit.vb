' A dialog lets the user edit a picture and writes it back into a DataRow as a byte array. The
' caller must set dr before saving, and fieldNameBlob names the column that receives the bytes.
' Opening the editor hides Close and shows Save and Close instead.
Imports DevExpress.XtraBars
Imports System.IO.MemoryStream
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraGrid


Public Class frmImageEdit


    Public dr As DataRow
    Public fieldNameBlob As String = "DocMaBlob"
    Private Sub frmImageEdit_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub btnDiaOk_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSaveAndClose.ItemClick
        Dim img As Drawing.Image = picEditor.Image
        Dim converter As New ImageConverter()
        ' ImageConverter encodes the displayed image into a byte array that can be stored in a
        ' blob column.
        Dim theImageByte() As Byte = converter.ConvertTo(img, GetType(Byte()))
        dr(Me.fieldNameBlob) = theImageByte
        ' The row is updated before UpdateDocBlob is called, so that call sees the new bytes.
        DropDowns.UpdateDocBlob()

        Me.Close()

    End Sub
    Private Sub btnDiaCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDiaCancel.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()


    End Sub

    Private Sub btnEditImage_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditImage.ItemClick
        Me.picEditor.ShowImageEditorDialog()

        ' This runs after the editor dialog returns, whether or not the image was changed.
        btnClose.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnSaveAndClose.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs)

    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnClose.ItemClick
        ' Close reports OK but leaves dr unchanged.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()

    End Sub
End Class
