' This form shows document records in a DevExpress grid and lets the user open, add, photograph
' and delete them. FormType ("Company", "Global" or "Associated") decides which table is bound and
' how each action behaves. Adding a file writes a docmaster row first, then loads the matching
' docblob row by its new id and stores the file bytes in it. Deleting is a two-event sequence:
' RowDeleting stores the row's DocMaId in RowDeletedId, and RowDeleted uses that id to persist the
' removal.
Imports System.IO
Imports DevExpress.XtraEditors.Camera
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports MySqlConnector
Imports CaltaBex

Public Class frmDocuments
    Public prjNu As Integer = 0
    Public prjDesc As String
    Public FormType As String = "Company"                                                                            ' used to define what type of document we want load in cases when global or associated
    Public DocumentParentId As Integer                                                                                 ' Only used for AssignedDocs --> AssignedDocType is 1 ----> Legal --> this should point to LegalId
    Public DocumentParentTable As String                                                                             ' Only used for AssignedDocs --> AssignedDocType is 1 ----> Legal --> this should be Legals
    Public curFileId As Integer
    Public dsGlobalDocMa As New DataSet
    Public dtGlobalDocMa As New DataTable
    Public taGlobalDocMa As New MySqlDataAdapter
    Public dtGlobalDocBlob As New DataTable
    Public taGlobalDocBlob As New MySqlDataAdapter
    Public parGlobalDocId As New MySqlParameter
    Dim GridLayoutId As Object
    ''' <summary>
    ''' Written by RowDeleting while the row still exists, then read by RowDeleted after the row has
    ''' left the grid and its values can no longer be read.
    ''' </summary>
    Dim RowDeletedId As Integer
    Private Sub frmDocuments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim strSQL As String

        If prjNu = 0 Then
            strSQL = "SELECT * FROM docmaster"
        Else
            strSQL = "SELECT * FROM docmaster WHERE PrjMaId =" & prjNu
        End If

        ' Company wires the save and delete-key handlers and loads dtDocuments. Global returns
        ' with no data source, so the grid stays empty. Associated binds dtAssociatedDocuments
        ' without filling it here, so the grid shows whatever that table already holds.
        Select Case FormType
            Case "Company"
                AddHandler dgvPrjDocs.RowUpdated, AddressOf UpdateLocalDocuments
                AddHandler dgvPrjDocs.RowDeleted, AddressOf UpdateLocalDocuments
                AddHandler dgvPrjDocs.KeyDown, AddressOf devGridDeleteKey
                FillDatatable(dtDocuments, taDocuments, True)
                grcPrjDocs.DataSource = dtDocuments

            Case "Global"
                Exit Sub
            Case "Associated"
                grcPrjDocs.DataSource = dtAssociatedDocuments
        End Select
    End Sub
    Private Sub btnOpenDoc_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpenDoc.ItemClick
        Dim row As DataRow
        ' A data row must be focused; with none, row is Nothing and nothing is opened.
        row = dgvPrjDocs.GetFocusedDataRow
        If row Is Nothing Then
            Exit Sub
        End If
        Dim fileId As Integer
        fileId = row("DocMaId")

        OpenDocument(fileId)

    End Sub

    ''' <summary>
    ''' Company and Associated both open the file through OpenDoc. Associated also records the id in
    ''' curFileId. Global does nothing.
    ''' </summary>
    Private Sub OpenDocument(fileId As Integer)
        Select Case FormType
            Case "Company"
                OpenDoc(fileId, False)

            Case "Global"
                Exit Sub
            Case "Associated"
                OpenDoc(fileId, False)
                curFileId = fileId
        End Select
    End Sub
    Private Sub btnUploadDoc_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUploadDoc.ItemClick

    End Sub


    ''' <summary>
    ''' The blob cannot be written until the docmaster row exists, because the docblob lookup needs
    ''' the id that the save produces. If the dialog is cancelled, nothing is written.
    ''' </summary>
    Public Sub AddDocument()
        Dim fn As String = ""
        Dim sn As String = ""
        Dim openDialog As New OpenFileDialog
        openDialog.DefaultExt = ".pdf"

        If openDialog.ShowDialog = DialogResult.OK Then
            sn = openDialog.SafeFileName
            fn = openDialog.FileName
            Dim myExtension As String = Path.GetExtension(fn)
            Dim myDocTypeId As Integer = 1

            '1. add document to docmaster
            Dim newRow As DataRow
            newRow = dtDocuments.NewRow
            newRow("DocMaDe") = sn
            newRow("DocMaTyId") = myDocTypeId
            newRow("DocumentFileExtension") = myExtension
            dtDocuments.Rows.Add(newRow)
            UpdateDocuments()
            ' This relies on UpdateDocuments filling the new row's DocMaId during the save. Before
            ' the save the key is not set.
            Dim myID As Integer = newRow("DocMaId")

            '2. then add docblob
            parDocBlobId.Value = myID
            ' This loads only the docblob row whose id matches parDocBlobId. Rows.Find then needs
            ' a primary key on dtDocBlob and returns Nothing if no row with myID was loaded.
            FillDatatable(dtDocBlob, taDocBlob, True)

            '3. Then update docblob
            Dim rowBlob As DataRow
            rowBlob = dtDocBlob.Rows.Find(myID)
            rowBlob("DocMaBlob") = UploadImage(fn)
            UpdateDocBlob()
            ' Reloads the list so the new document appears in the grid.
            FillDatatable(dtDocuments, taDocuments, False)

        Else
            Exit Sub
        End If
    End Sub

    Private Sub dgvPrjDocs_RowClick(sender As Object, e As RowClickEventArgs) Handles dgvPrjDocs.RowClick
        If e.Button = MouseButtons.Right Then
            Exit Sub
        End If
        If e.Clicks = 2 Then
            ' The cursor position is converted to grid coordinates. A double-click on a group
            ' header has no data row behind it, so the method returns early.
            Dim hi As GridHitInfo = dgvPrjDocs.CalcHitInfo(grcPrjDocs.PointToClient(Cursor.Position))
            If hi.InGroupRow Then
                Exit Sub
            End If

            Dim row As DataRow
            row = dgvPrjDocs.GetFocusedDataRow
            Dim fileId As Integer
            fileId = row("DocMaId")

            OpenDocument(fileId)
            ' A double-click opens the document and also closes the form. Opening through the
            ' button leaves the form open.
            Me.Close()


        End If
    End Sub

    Public Sub UpdateLocalDocuments()
        UpdateDatatable(dtDocuments, taDocuments, "")

    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        ' For each selected row, the grid raises RowDeleting and then RowDeleted, and those
        ' handlers do the database work.
        dgvPrjDocs.DeleteSelectedRows()
    End Sub

    Private Sub btnUploadFromCamera_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUploadFromCamera.ItemClick
        '1 .capture image
        Dim NewBlobrow = dtDocBlob.NewRow

        Using dialog As New TakePictureDialog()
            dialog.ResolutionMode = ResolutionMode.High
            If dialog.ShowDialog() = DialogResult.OK Then
                Dim imageBytes As Byte()
                Using newImage As Image = dialog.Image
                    Dim converter As New ImageConverter()
                    ' ImageConverter turns the captured image into a byte array that can be stored
                    ' in DocMaBlob. Type 2 marks camera images, while files added by AddDocument
                    ' use type 1.
                    imageBytes = DirectCast(converter.ConvertTo(newImage, GetType(Byte())), Byte())
                End Using

                NewBlobrow.Item("DocMaBlob") = imageBytes
                NewBlobrow.Item("DocMaDe") = "New Image"
                NewBlobrow.Item("DocMaTyId") = 2
                dtDocBlob.Rows.Add(NewBlobrow)
                UpdateDocBlob()
                ' The photo is saved through docblob, and dtDocuments is then reloaded so the new
                ' entry is listed.
                FillDatatable(dtDocuments, taDocuments, True)
            Else
                Exit Sub
            End If
        End Using
    End Sub


    Private Sub btnAddDocument_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddDocument.ItemClick
        '1. add document to docmaster
        Select Case FormType
            Case "Global"
                Exit Sub
            Case "Associated"
                ' Associated documents are created against their parent record, and the assignment
                ' table is reloaded afterwards.
                NewAssignedDocument(DocumentParentId, DocumentParentTable)
                FillDatatable(dtDocAssignment, taDocAssignment, True)


            Case "Company"
                AddDocument()
        End Select
    End Sub

    Private Sub btnScan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnScan.ItemClick
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        ' This reloads only dtDocuments, whatever FormType is.
        FillDatatable(dtDocuments, taDocuments, True)
    End Sub

    Private Sub dgvPrjDocs_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvPrjDocs.RowUpdated
        UpdateLocalDocuments()
    End Sub

    Private Sub dgvPrjDocs_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvPrjDocs.RowDeleted
        ' Global saves the pending changes in dtGlobalDocMa. Associated deletes by the id captured
        ' in RowDeleting, using a parameterised command, then reloads the associated list. Every
        ' other type saves dtDocuments.
        Select Case FormType
            Case "Global"
                UpdateDatatable(dtGlobalDocMa, taGlobalDocMa, "")
            Case "Associated"
                'DocAssignment record already deleted locally. other tables will cascade delete at the database level
                'We need to delete on a row by row since updatedatatable does not have a where clause

                Using connection As New MySqlConnection(csPrirolio)
                    connection.Open()
                    Dim sqlString As String = "DELETE FROM docmaster WHERE DocMaId = @id"
                    Dim command As New MySqlCommand(sqlString, connection)
                    command.Parameters.AddWithValue("@id", RowDeletedId)
                    command.ExecuteNonQuery()
                    FillDatatable(dtAssociatedDocuments, taAssociatedDocuments, False)
                End Using

            Case Else
                UpdateLocalDocuments()

        End Select


    End Sub

    Private Sub dgvPrjDocs_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles dgvPrjDocs.RowDeleting
        Dim grid As GridView = CType(sender, GridView)
        ' The value is read here because after the deletion this row handle no longer points at
        ' the removed row.
        RowDeletedId = grid.GetRowCellValue(e.RowHandle, "DocMaId")
    End Sub
End Class
