' Stores documents as rows of module-level DataTables that are filled and saved through
' MySqlDataAdapters, and links each document to an owning record with a dtDocAssignment row
' holding DocMaId, DocAssignId and DocAssignTable. Most creation routines follow the same order.
' They fill a blob row from a PDF, file, camera, clipboard image or stream, pass it to
' ALVARIAValues, and add and save it with UpdateDocBlob. They then add and save the assignment row
' with UpdateDocAssignment. parDocBlobId is set before each fill of dtDocBlob, and the code after
' the fill reads rows by that id. A merge routine joins the PDFs of several documents into one new
' document, and two helpers scale images.
Imports MySqlConnector
Imports DevExpress.XtraEditors
Imports DevExpress.Pdf
Imports CaltaBex
Module modDocuments
    ''' <summary>
    ''' Shared by every routine in the module, so rows added by one call remain in these tables and
    ''' reach the database only through the matching Update routine.
    ''' </summary>
    Public dsDocMa As New DataSet
    Public dtDocuments As New DataTable
    Public taDocuments As New MySqlDataAdapter
    Public dtDocAssignment As New DataTable
    Public taDocAssignment As New MySqlDataAdapter
    Public cmdDocMaster As MySqlCommand


    ''' <summary>
    ''' Sets the two parent parameters before the fill so dtAssociatedDocuments holds the documents
    ''' of that parent, then opens a new frmDocuments told its parent id and table.
    ''' </summary>
    Public Sub LoadAssociatedDocuments(ParentId As Integer, ParentTable As String, FormDesc As String)
        parAssociatedDocumentsParentId.Value = ParentId
        parAssociatedDocumentsParentTable.Value = ParentTable
        FillDatatable(dtAssociatedDocuments, taAssociatedDocuments, True)
        Dim Doc As New frmDocuments
        Doc.Text = "Documents - " & FormDesc
        Doc.DocumentParentId = ParentId
        Doc.FormType = "Associated"
        Doc.DocumentParentTable = ParentTable
        ' The form is added to the main form's document manager view before Show, so it opens as a
        ' document of that view.
        Dim page1 = mainForm.documentManager.View.AddDocument(Doc)
        Doc.Show()
    End Sub
    ''' <summary>
    ''' DocumentId is ByRef and doubles as input and output. With the default 0 and no matching row,
    ''' a new document is created and the new id is written back to the caller. With an existing id,
    ''' that document's blob row is reloaded and its content replaced, and no new assignment is
    ''' added.
    ''' </summary>
    Public Sub UploadAndAssignStream(ms As IO.MemoryStream, AssignmentId As Integer, AssignmentTable As String, DocType As String, Optional DocDesc As String = "", Optional ByRef DocumentId As Integer = 0)
        ' The parameter must be set before the fill, because Rows.Find below searches only what
        ' that fill loaded; Find also needs dtDocuments to have a primary key.
        cmdDocMaster.Parameters("@Id").Value = DocumentId
        FillDatatable(dtDocuments, taDocuments, True)
        Dim drBlob As DataRow
        If IsNothing(dtDocuments.Rows.Find(DocumentId)) Then
            drBlob = dtDocBlob.NewRow
            ' The caller receives this id through the ByRef parameter.
            DocumentId = GetMaxValue("docmaster", "DocMaId", 10000)
            drBlob("DocMaTyId") = 3
            drBlob("DocMaDe") = DocDesc
            ALVARIAValues(drBlob, True)
            drBlob("DocMaId") = DocumentId
            dtDocBlob.Rows.Add(drBlob)
            ' This first save stores the row before it has content, so the assignment below can
            ' refer to a saved DocMaId. The bytes are added and saved again after the If.
            UpdateDocBlob()
            Dim dr As DataRow = dtDocAssignment.NewRow
            dr("DocMaId") = DocumentId
            dr("DocAssignId") = AssignmentId
            dr("DocAssignTable") = AssignmentTable
            dtDocAssignment.Rows.Add(dr)
            UpdateDocAssignment()
        Else
            ' For an existing document, its blob row is loaded by id so that UploadStream
            ' overwrites that row instead of creating a new one.
            parDocBlobId.Value = DocumentId
            FillDatatable(dtDocBlob, taDocBlob, True)
            drBlob = dtDocBlob.Rows.Find(DocumentId)
        End If
        UploadStream(drBlob, ms)
        UpdateDocBlob()
    End Sub
    ''' <summary>
    ''' Adds and saves exactly one link row, without checking whether the same link already exists.
    ''' </summary>
    Public Sub AssignDocument(DocumentId As Integer, AssignmentId As Integer, AssignmentTable As String)

        Dim dr As DataRow = dtDocAssignment.NewRow
        dr("DocMaId") = DocumentId
        dr("DocAssignId") = AssignmentId
        dr("DocAssignTable") = AssignmentTable
        dtDocAssignment.Rows.Add(dr)
        UpdateDocAssignment()
    End Sub
    ''' <summary>
    ''' Builds a link-type document whose DocMaHy holds the text typed at the second prompt. An
    ''' empty description or link shows a message and returns before any row is added.
    ''' </summary>
    Public Sub NewAssignedDocument(AssignmentId As Integer, AssignmentTable As String)
        Dim DocDesc As String
        DocDesc = XtraInputBox.Show("New Document Description", "New Document", "")
        Dim DocLink As String
        Dim DocId As Integer
        Dim dr As DataRow
        If DocDesc = "" Then
            XtraMessageBox.Show("Please enter a Document Description and try again.", "New Document")
            Exit Sub
        Else
            DocLink = XtraInputBox.Show("New Document Link", "New Document", "")
            If DocLink = "" Then
                XtraMessageBox.Show("Please enter a Document Link and try again.", "New Document")
                Exit Sub
            Else
                dr = dtDocuments.NewRow
                ALVARIAValues(dr, True)
                dr("DocMaId") = DocId
                dr("DocMaDe") = DocDesc
                dr("DocMaHy") = DocLink
                dtDocuments.Rows.Add(dr)
                UpdateDocuments()
                ' The assignment uses the DocMaId held by the row after UpdateDocuments has run.
                DocId = dr("DocMaId")
                Dim drAssign As DataRow = dtDocAssignment.NewRow
                drAssign("DocMaId") = DocId
                drAssign("DocAssignId") = AssignmentId
                drAssign("DocAssignTable") = AssignmentTable
                dtDocAssignment.Rows.Add(drAssign)
                UpdateDocAssignment()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The clipboard image becomes DocMaTyId 2, the same type the camera path uses. The new id
    ''' comes from GetMaxValue and is handed back to the caller through the ByRef DocumentId.
    ''' </summary>
    Public Sub PasteAndAssignDocument(AssignmentId As Integer, AssignmentTable As String, Optional DocDesc As String = "", Optional ByRef DocumentId As Integer = 0)

        If Clipboard.ContainsImage Then
            Dim drBlob As DataRow = dtDocBlob.NewRow
            Dim img As Image = Clipboard.GetImage
            Dim converter As New ImageConverter
            Dim ImgInByte As Byte()
            ImgInByte = CType(converter.ConvertTo(img, GetType(Byte())), Byte())
            drBlob("DocMaBlob") = ImgInByte
            drBlob("DocMaDe") = DocDesc
            drBlob("DocMaTyId") = 2
            If IsDBNull(drBlob("DocMaBlob")) Then
                Exit Sub
            End If
            ALVARIAValues(drBlob, True)
            Dim DocMaId As Integer = GetMaxValue("docmaster", "DocMaId", 10000)
            DocumentId = DocMaId
            drBlob("DocMaId") = DocMaId
            dtDocBlob.Rows.Add(drBlob)
            UpdateDocBlob()
            Dim dr As DataRow = dtDocAssignment.NewRow
            dr("DocMaId") = DocMaId
            dr("DocAssignId") = AssignmentId
            dr("DocAssignTable") = AssignmentTable
            dtDocAssignment.Rows.Add(dr)
            UpdateDocAssignment()
        Else
            XtraMessageBox.Show("No image found in clipboard!")
        End If


    End Sub

    ''' <summary>
    ''' DocType selects the source and the DocMaTyId: "Pdf" gives 1, "Camera" gives 2, and "File" or
    ''' "Stream" give 3. Only the "Pdf" and "File" branches open a file dialog.
    ''' </summary>
    Public Sub UploadAndAssignDocument(AssignmentId As Integer, AssignmentTable As String, DocType As String, Optional DocDesc As String = "", Optional ByRef DocumentId As Integer = 0)
        Dim drBlob As DataRow = dtDocBlob.NewRow
        Select Case DocType
            Case "Pdf"
                drBlob("DocMaTyId") = 1
                drBlob("DocMaDe") = DocDesc
                UploadPdf(drBlob)
            Case "Camera"
                Using dialog As Camera.TakePictureDialog = New Camera.TakePictureDialog
                    dialog.ResolutionMode = Camera.ResolutionMode.High
                    If dialog.ShowDialog() = DialogResult.OK Then
                        Dim ImgInByte As Byte()
                        Using Img As Image = dialog.Image
                            Dim converter As New ImageConverter
                            ImgInByte = CType(converter.ConvertTo(Img, GetType(Byte())), Byte())
                        End Using
                        drBlob("DocMaBlob") = ImgInByte
                        drBlob("DocMaDe") = DocDesc
                        drBlob("DocMaTyId") = 2
                    Else
                        ' Cancelling the camera dialog returns before anything is added or saved.
                        Exit Sub
                    End If
                End Using
            Case "File"
                drBlob("DocMaTyId") = 3
                drBlob("DocMaDe") = DocDesc
                UploadFile(drBlob)
            Case "Stream"
                drBlob("DocMaTyId") = 3
                drBlob("DocMaDe") = DocDesc
        End Select
        ' A cancelled dialog or a failed read leaves DocMaBlob unset, and the routine then stops
        ' here without adding a row.
        If IsDBNull(drBlob("DocMaBlob")) Then
            Exit Sub
        End If
        ALVARIAValues(drBlob, True)
        dtDocBlob.Rows.Add(drBlob)
        UpdateDocBlob()
        ' The id is read from the row after UpdateDocBlob, not from GetMaxValue as the other
        ' creation routines do.
        Dim DocumentId2 As Integer = drBlob("DocMaId")
        Dim dr As DataRow = dtDocAssignment.NewRow
        dr("DocMaId") = DocumentId2
        dr("DocAssignId") = AssignmentId
        dr("DocAssignTable") = AssignmentTable
        dtDocAssignment.Rows.Add(dr)
        UpdateDocAssignment()

    End Sub

    Public Sub UpdateDocAssignment()
        UpdateDatatable(dtDocAssignment, taDocAssignment, "")
    End Sub
    ''' <summary>
    ''' Each listed document's blob is loaded one at a time and appended to a single PDF. The result
    ''' is saved as a new DocMaTyId 1 row and, if asked, assigned. For example, with three rows
    ''' holding a PDF, an image and a PDF, pdfCount ends at 2 and the merged file holds the pages of
    ''' both PDFs in row order.
    ''' </summary>
    Public Function CreateMergedAssociatedPdfDocument(associatedRows As DataTable, Optional docDesc As String = "Merged Associated Documents", Optional assignmentId As Integer = 0, Optional assignmentTable As String = "") As Integer
        ' Returns the DocMaId ("id") of the newly created merged PDF document row
        ' or 0 if no PDF documents could be merged.
        If associatedRows Is Nothing OrElse associatedRows.Rows.Count = 0 Then Return 0
        ' The DocumentId column is required because each part is looked up by that column.
        If Not associatedRows.Columns.Contains("DocumentId") Then Return 0

        ' LoadDocumentsTable is called only when dtDocBlob has no columns yet, before any blob row
        ' is read or built.
        If dtDocBlob.Columns.Count = 0 Then LoadDocumentsTable()

        Dim mergedPdfBytes As Byte() = Nothing
        Dim pdfCount As Integer = 0

        Using msResult = New IO.MemoryStream()
            Using processor As New PdfDocumentProcessor()
                processor.CreateEmptyDocument()

                For Each dr As DataRow In associatedRows.Rows
                    ' Deleted rows are skipped because reading a field of a deleted DataRow
                    ' throws.
                    If dr.RowState = DataRowState.Deleted Then Continue For
                    If IsDBNull(dr("DocumentId")) Then Continue For

                    Dim partDocId As Integer = CInt(dr("DocumentId"))

                    ' Load blob row for the document id
                    parDocBlobId.Value = partDocId
                    ' Each fill reloads dtDocBlob for this single id, so Rows(0) below is this
                    ' document's row.
                    FillDatatable(dtDocBlob, taDocBlob, True)
                    If dtDocBlob.Rows.Count = 0 Then Continue For

                    Dim rowBlob = dtDocBlob.Rows(0)
                    If IsDBNull(rowBlob("DocMaBlob")) Then Continue For

                    Dim fileBytes As Byte() = DirectCast(rowBlob("DocMaBlob"), Byte())
                    If fileBytes.Length = 0 Then Continue For

                    ' Append the blob as a PDF
                    ' use a memory stream over the bytes
                    Using msPart = New IO.MemoryStream(fileBytes)
                        Try
                            ' A blob that is not a valid PDF, such as an image, makes
                            ' AppendDocument throw. The exception is swallowed, so pdfCount counts
                            ' only documents that were actually appended.
                            processor.AppendDocument(msPart)
                            pdfCount += 1
                        Catch ex As Exception
                            ' Ignore append errors for this document and continue
                            Continue For
                        End Try
                    End Using
                Next

                ' Returning inside the Using blocks still disposes the processor and the result
                ' stream, and no row is created.
                If pdfCount = 0 Then Return 0
                processor.SaveDocument(msResult)
            End Using

            mergedPdfBytes = msResult.ToArray()
        End Using

        ' Create a new documents row holding the merged PDF
        parDocBlobId.Value = 0
        FillDatatable(dtDocBlob, taDocBlob, True)
        Dim drNew As DataRow = dtDocBlob.NewRow
        drNew("DocMaTyId") = 1
        drNew("DocMaDe") = docDesc
        drNew("DocMaBlob") = mergedPdfBytes
        ALVARIAValues(drNew, True)
        dtDocBlob.Rows.Add(drNew)
        UpdateDocBlob()

        ' The id is read after UpdateDocBlob, from the saved row.
        Dim DocId As Integer = CInt(drNew("DocMaId"))

        ' Optionally assign the new document to the same assignment
        If assignmentId > 0 AndAlso assignmentTable <> "" Then
            AssignDocument(DocId, assignmentId, assignmentTable)
        End If

        Return DocId
    End Function


    ''' <summary>
    ''' Scales the height by the same ratio as the width. For example, 1344x900 scaled to width 672
    ''' gives a scale of 0.5 and a height of 450. On any failure, such as a target width of 0, the
    ''' original image is returned unchanged, so callers may receive the same object they passed in.
    ''' </summary>
    Public Function ResizeImageWidth(ByVal image As Image, ImgWidth As Integer) As Image
        Try
            Dim OriginalWidth As Integer = image.Width
            Dim OriginalHeight As Integer = image.Height
            Dim scale As Single = ImgWidth / OriginalWidth
            Dim ImgHeight As Integer = OriginalHeight * scale
            Dim newImage As Image = New Bitmap(ImgWidth, ImgHeight)

            Using graphics1 As Graphics = Graphics.FromImage(newImage)
                graphics1.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                graphics1.DrawImage(image, 0, 0, ImgWidth, ImgHeight)
            End Using

            Return newImage
        Catch Ex As Exception
            Return image
        End Try
    End Function

    ''' <summary>
    ''' With the aspect ratio preserved, the smaller of the two ratios is used so the image fits
    ''' inside size. For example, 800x600 into 400x400 gives ratios of 0.5 and about 0.667, and the
    ''' result is 400x300. Any exception returns the input image itself.
    ''' </summary>
    Public Function ResizeImage(ByVal image As Image, ByVal size As Size, Optional ByVal preserveAspectRatio As Boolean = True) As Image
        Try
            Dim newWidth As Integer
            Dim newHeight As Integer
            If preserveAspectRatio Then
                Dim originalWidth As Integer = image.Width
                Dim originalHeight As Integer = image.Height
                Dim percentWidth As Single = size.Width / originalWidth
                Dim percentHeight As Single = size.Height / originalHeight
                Dim percent As Single = IIf(percentHeight < percentWidth, percentHeight, percentWidth)
                newWidth = originalWidth * percent
                newHeight = originalHeight * percent
            Else
                newWidth = size.Width
                newHeight = size.Height
            End If
            Dim newImage As Image = New Bitmap(newWidth, newHeight)
            Using graphicsHandle As Graphics = Graphics.FromImage(newImage)
                graphicsHandle.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                graphicsHandle.DrawImage(image, 0, 0, newWidth, newHeight)
            End Using
            Return newImage
        Catch Ex As Exception
            Return image
        End Try
    End Function

    Public Sub UpdateDocuments()
        UpdateDatatable(dtDocuments, taDocuments, "")
    End Sub

    ''' <summary>
    ''' No Filter is set, so any file can be chosen. DocMaBlob always receives the file's full
    ''' bytes. For an image with a ResizeImageField, that field also gets a copy at most 672 pixels
    ''' wide.
    ''' </summary>
    Public Sub UploadFile(ByRef dr As DataRow, Optional FileType As String = "Image", Optional ResizeImageField As String = "", Optional FileDescField As String = "")
        Dim strFileName As String
        Dim strPath As String
        'Confirm a path
        Dim dialog As OpenFileDialog = New OpenFileDialog
        dialog.InitialDirectory = defDirectory
        dialog.FilterIndex = 1
        dialog.RestoreDirectory = True
        If dialog.ShowDialog = DialogResult.OK Then
            Try
                Try

                    'Assign filename and path into variables
                    strFileName = dialog.SafeFileName
                    strPath = dialog.FileName

                    Dim rawBuffer() As Byte

                    ' Read the file and convert it to Byte Array
                    Dim FileBinReader As IO.BinaryReader = New IO.BinaryReader(IO.File.OpenRead(strPath))
                    rawBuffer = FileBinReader.ReadBytes(FileBinReader.BaseStream.Length)
                    FileBinReader.Close()
                    Dim ms As IO.MemoryStream = New IO.MemoryStream()
                    ms.Write(rawBuffer, 0, rawBuffer.Length)
                    ms.Position = 0
                    Dim imageBytes As Byte() = ms.ToArray

                    dr("DocMaBlob") = imageBytes
                    If FileType = "Image" Then
                        If ResizeImageField <> "" Then
                            Dim img As Image = Image.FromStream(ms)
                            ' An image 672 pixels wide or less is not re-encoded, so ms still
                            ' holds the original file bytes and the resize field receives an
                            ' identical copy.
                            If img.Width > 672 Then
                                Dim img2 As Image = ResizeImageWidth(img, 672)
                                ' The stream is emptied first so the JPEG does not end with
                                ' leftover bytes of the original file.
                                ms.SetLength(0)
                                img2.Save(ms, Drawing.Imaging.ImageFormat.Jpeg)
                            End If
                            Dim imageBytesResized As Byte() = ms.ToArray
                            dr(ResizeImageField) = imageBytesResized
                        End If
                    End If
                    ' Without a FileDescField the file name is not stored anywhere.
                    If FileDescField = "" Then
                        Exit Sub
                    End If
                    dr(FileDescField) = strFileName
                Catch ex As Exception
                    MessageBox.Show("Cannot read file from disk. Original error: " & ex.Message)
                End Try
            Finally
            End Try

        End If

    End Sub

    ''' <summary>
    ''' ToArray copies the whole stream regardless of its Position. DocMaDe must not be DBNull,
    ''' because it is read into a String and written back unchanged.
    ''' </summary>
    Public Sub UploadStream(ByRef dr As DataRow, ms As IO.MemoryStream)
        Dim DocDesc As String = dr("DocMaDe")
        Dim imageBytes As Byte() = ms.ToArray
        dr("DocMaBlob") = imageBytes
        dr("DocMaDe") = DocDesc
    End Sub

    ''' <summary>
    ''' Limits the dialog to .pdf files. The chosen file's bytes, its name and its lower-case
    ''' extension go into the row.
    ''' </summary>
    Public Sub UploadPdf(ByRef dr As DataRow)
        Dim strFileName As String
        Dim strPath As String
        'Confirm a path
        Dim dialog As OpenFileDialog = New OpenFileDialog
        dialog.InitialDirectory = "c:\"
        dialog.Filter = "pdf files (*.pdf)|*.pdf"
        dialog.FilterIndex = 1
        dialog.RestoreDirectory = True
        If dialog.ShowDialog = DialogResult.OK Then
            Try
                Try

                    'Assign filename and path into variables
                    strFileName = dialog.SafeFileName
                    strPath = dialog.FileName


                    ' An Array to read the file into
                    Dim byteArrayOfFileBytes As Byte() = System.IO.File.ReadAllBytes(strPath)

                    ' The bytes stored are the ones read through this stream, which replace the
                    ' array read just above. A file too large for CInt makes the conversion throw,
                    ' and the Catch below shows that error.
                    Dim stream As System.IO.FileStream = New System.IO.FileStream(strPath, IO.FileMode.Open, IO.FileAccess.Read)
                    Dim contador As UInteger
                    If Not stream Is Nothing Then
                        contador = stream.Length
                        byteArrayOfFileBytes = New Byte(CInt(contador) - 1) {}
                        stream.Read(byteArrayOfFileBytes, 0, contador)
                        stream.Close()
                        dr("DocMaBlob") = byteArrayOfFileBytes
                        ' This replaces any description the caller already set, such as the
                        ' DocDesc written by UploadAndAssignDocument.
                        dr("DocMaDe") = strFileName
                        dr("DocumentFileExtension") = IO.Path.GetExtension(strFileName).ToLower()   ' what OpenDoc opens it by
                    End If
                Catch ex As Exception
                    MessageBox.Show("Cannot read file from disk. Original error: " & ex.Message)
                End Try
            Finally

            End Try

        End If

    End Sub


End Module
