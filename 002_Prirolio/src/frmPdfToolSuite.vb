Imports System.IO

''' <summary>
''' PDF viewer: shows the PDF stream it is given, or a file the user opens; frmDocPdf is the same
''' form for documents opened from the document store.
''' </summary>
Public Class frmPdfToolSuite
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ms As MemoryStream)
        Me.New()
        ' A copy of the bytes, so the caller's stream can be closed independently.
        pdfViewer.LoadDocument(New MemoryStream(ms.ToArray()))
    End Sub

    Private Sub btnOpenFile_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpenFile.ItemClick
        Using dlg As New OpenFileDialog With {.Filter = "PDF files (*.pdf)|*.pdf"}
            If dlg.ShowDialog() = DialogResult.OK Then
                pdfViewer.LoadDocument(dlg.FileName)
                Text = Path.GetFileName(dlg.FileName)
            End If
        End Using
    End Sub

    Private Sub btnSaveAs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveAs.ItemClick
        Using dlg As New SaveFileDialog With {.Filter = "PDF files (*.pdf)|*.pdf", .FileName = Text & ".pdf"}
            If dlg.ShowDialog() = DialogResult.OK Then pdfViewer.SaveDocument(dlg.FileName)
        End Using
    End Sub
End Class

''' <summary>
''' A stored PDF document shown in frmPdfToolSuite.
''' </summary>
Public Class frmDocPdf
    Inherits frmPdfToolSuite

    Public Sub New(ms As MemoryStream)
        MyBase.New(ms)
    End Sub
End Class
