''' <summary>
''' Asks the user for a whole-number Project Id and stops with an information message when the entry
''' is blank or not an integer.
''' </summary>
Public Module modPdfMeasurement
    Public Sub OpenMeasurementToolForCurrentPdf(ByVal owner As DevExpress.XtraEditors.XtraForm,
                                                ByVal pdfViewer As DevExpress.XtraPdfViewer.PdfViewer,
                                                ByRef pdfStream As System.IO.MemoryStream)

        Dim sInput As String = DevExpress.XtraEditors.XtraInputBox.Show("Project Id", "PDF Measurement Tool", "")


        Dim lFloorImageId As Integer

        ' "42" passes and sets lFloorImageId to 42, while "4.2", "12a" or a value beyond the
        ' Integer range fails and shows the message.
        If String.IsNullOrWhiteSpace(sInput) OrElse Not Integer.TryParse(sInput, lFloorImageId) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("A valid Project Id is required.", "PDF Measurement Tool", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
    End Sub


End Module
