' Lists dashboard records in a grid bound to dtDashboard and keeps that table in step with the
' database. Grid edits and deletes are written back at once through UpdateDatatable with
' taDashboard. A dashboard's layout is stored as a document: uploading records the new DocumentId
' on the focused row, and editing reads the blob back through that id into a designer. Designer
' and viewer windows are embedded as documents of the main form. OK and Cancel close the form with
' a result, leaving the focused row in drDashboard for code that holds the form.
Imports System.IO
Imports DevExpress.DashboardCommon
Imports DevExpress.XtraEditors
Imports CaltaBex

Public Class frmDashBoardList
    ''' <summary>
    ''' Tracks the last row focused in the grid. It is Public, so code holding the form can read the
    ''' chosen row after OK or Cancel closes it.
    ''' </summary>
    Public drDashboard As DataRow
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub frmDashBoardList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The table is loaded before it is bound, so the grid shows rows on first display.
        LoadDashboards()
        grcDbdList.DataSource = dtDashboard
        colModule.ColumnEdit = rilModule
        colDashboardDataSource.ColumnEdit = rilRptDataSourceType
    End Sub

    Private Sub dgvDbdList_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvDbdList.RowUpdated
        UpdateDashboard()
    End Sub
    Private Sub UpdateDashboard()

        ' Each committed grid row edit is saved straight away rather than in a batch.
        UpdateDatatable(dtDashboard, taDashboard, "")
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim strFileName As String = ""
        Dim strFileNameShort As String = ""
        Dim strDefaultExt As String = ".dbd"
        Dim ofdSelectFile As New OpenFileDialog With {.DefaultExt = strDefaultExt}
        Dim dr As DialogResult = ofdSelectFile.ShowDialog
        If dr = DialogResult.OK Then
            strFileNameShort = ofdSelectFile.SafeFileName
            strFileName = ofdSelectFile.FileName
            Dim drDashboard As DataRow = dgvDbdList.GetFocusedDataRow
            Dim FLen As UInt32
            Dim fileByteArray As Byte() = File.ReadAllBytes(strFileName)
            Try
                ' make filestream to read the file
                Dim fstream As New FileStream(strFileName, FileMode.Open, FileAccess.Read)
                FLen = fstream.Length
                fileByteArray = New Byte(CInt(FLen) - 1) {}
                fstream.Read(fileByteArray, 0, FLen)
                fstream.Close()
                drDashboard.Item("DashboardFile") = fileByteArray
                XtraMessageBox.Show("File Inserted into database successfully!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                XtraMessageBox.Show("There was an error: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If
    End Sub

    Private Sub dgvDbdList_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvDbdList.FocusedRowChanged
        ' The field tracks focus changes, so it always names the row the user last moved to, not
        ' necessarily the row being edited.
        drDashboard = dgvDbdList.GetDataRow(e.FocusedRowHandle)
    End Sub

    Private Sub dgvDbdList_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvDbdList.InitNewRow
        ' The new id is taken from GetMaxValue for the dashboard table's DashboardId column before
        ' the row's defaults are filled by ALVARIAValues.
        Dim maxval As Integer = GetMaxValue("dashboard", "DashboardId", 10000)
        Dim dr As DataRow = dgvDbdList.GetDataRow(e.RowHandle)
        ALVARIAValues(dr, True)
        dr.Item("DashboardId") = maxval
    End Sub

    Private Sub btnDbDesigner_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDbDesigner.ItemClick
        Dim strForm As String = e.Item.Caption
        ' Opening is skipped when CheckForForm finds a form with this caption, so the same button
        ' cannot open two designers.
        If CheckForForm(strForm) = True Then
            Exit Sub
        End If

        Dim frm As New frmDbDesigner
        ' The blank dashboard gets a single SQL data source named "Data" on connParReports, so new
        ' designs start from that connection.
        Dim ds = New DashboardSqlDataSource("Data", connParReports)
        frm.dbdDesigner.Dashboard = New DevExpress.DashboardCommon.Dashboard()
        frm.dbdDesigner.Dashboard.DataSources.Add(ds)

        With frm
            .Text = strForm
            .Tag = strForm
            ' A form must be non-top-level before it can be hosted as a child, which AddDocument
            ' needs to embed it in the main form's document manager.
            .TopLevel = False
            .FormBorderStyle = FormBorderStyle.None
            .Show()
        End With
        Dim newDoc = mainForm.documentManager.View.AddDocument(frm)

    End Sub

    Private Sub btnViewDashboard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewDashboard.ItemClick
        Dim strForm As String = e.Item.Caption
        If CheckForForm(strForm) = True Then
            Exit Sub
        End If
        ' The wait form wraps only the database load of the focused row's dashboard.
        StartWaitForm("Prirolio", "Loading...")
        Dim drDb As DataRow = dgvDbdList.GetFocusedDataRow

        LoadDashboardFromDatabase(drDb)
        StopWaitForm()
    End Sub

    Private Sub btnEditDashboard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditDashboard.ItemClick
        Try
            StartWaitForm("Prirolio", "Loading...")
            ' Create the Dashboard I Designer form and populate it with the selected report.
            Dim frm As New frmDbDesigner
            Dim drDb As DataRow = dgvDbdList.GetFocusedDataRow
            ' A row with no DocumentId has never had a layout uploaded, so the user is told to
            ' upload one first.
            If IsDBNull(drDb.Item("DocumentId")) = True Then
                StopWaitForm()
                XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Load Report")
                Exit Sub
            Else
                Dim intDocId As Integer = drDb.Item("DocumentId")
                ' The id is passed through parDocBlobId. For example, DocumentId 42 sets the
                ' parameter to 42 before dtDocBlob is refilled, so the table should then hold that
                ' document's blob.
                parDocBlobId.Value = intDocId
                FillDatatable(dtDocBlob, taDocBlob, True)
            End If

            ' If the fill returns no rows, this throws and the Catch shows the same load message.
            ' StopWaitForm is called on every exit path.
            Dim drDocBlob As DataRow = dtDocBlob.Rows(0)

            Dim blobData As Byte() = drDocBlob.Item("DocMaBlob")
            Dim ms As New System.IO.MemoryStream(blobData)
            ms.Position = 0
            ' The stored bytes are loaded as a dashboard layout from an in-memory stream, with no
            ' temporary file.
            frm.dbdDesigner.LoadDashboard(ms)
            With frm
                .Text = "Dashboard - " & drDb.Item("DashboardDesc")
                .Tag = "Dashboard - " & drDb.Item("DashboardDesc")
                .TopLevel = False
                .FormBorderStyle = FormBorderStyle.None
                .Show()
            End With
            mainForm.documentManager.View.AddDocument(frm)
            StopWaitForm()
        Catch ex As Exception
            StopWaitForm()
            XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Load Report")
        End Try

    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        ' The table is cleared first, so no rows from before the refresh remain unless the fill
        ' loads them again.
        dtDashboard.Clear()
        FillDatatable(dtDashboard, taDashboard, False)
    End Sub

    Private Sub btnUploadDashboard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUploadDashboard.ItemClick

        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = CType(grcDbdList.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim myParentId As Integer
        Dim myParentTableName As String = ""
        Dim myParentDesc As String = ""
        Dim intNewDocumentId As Integer
        ' The case compares the view's name with itself, so it always runs and always reads the
        ' focused dashboard's id and description.
        Select Case gridView.Name
            Case gridView.Name
                myParentId = gridView.GetFocusedRowCellValue(colDashboardId)
                myParentTableName = "Dashboard"
                myParentDesc = gridView.GetFocusedRowCellValue(colDashboardDesc)
        End Select

        ' The "Dashboard" table name and the row's id link the uploaded file to this dashboard.
        ' The id that intNewDocumentId holds after the call is the one btnEditDashboard later
        ' reads.
        UploadAndAssignDocument(myParentId, myParentTableName, "File", myParentDesc, intNewDocumentId)
        Dim drDash As DataRow = gridView.GetFocusedDataRow
        If drDash IsNot Nothing Then
            drDash.Item("DocumentId") = intNewDocumentId
        End If
        ' The new DocumentId is saved here, because changing a cell in code does not raise
        ' RowUpdated.
        UpdateDatatable(dtDashboard, taDashboard, "")
    End Sub

    Private Sub btnDialogOK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDialogOK.ItemClick
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnDialogCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDialogCancel.ItemClick
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnLoadAssociatedDocuments_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLoadAssociatedDocuments.ItemClick
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = CType(grcDbdList.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)

        Dim myParentDesc As String = ""
        Dim myParentId As Integer = 0
        Select Case gridView.Name
            Case gridView.Name
                myParentDesc = "Dashboard - " & gridView.GetFocusedRowCellValue(colDashboardDesc)
                myParentId = gridView.GetFocusedRowCellValue(colDashboardId)
        End Select
        ' When no row is focused, GetFocusedRowCellValue gives Nothing, which converts to 0 as an
        ' Integer, so the lookup is skipped.
        If myParentId = 0 Then
            Exit Sub
        Else
            LoadAssociatedDocuments(myParentId, "Dashboard", myParentDesc)
        End If
    End Sub

    Private Sub btnSetMyDefault_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSetMyDefault.ItemClick
        ' A failed validation of the focused row stops the profile update.
        Dim blnValidate As Boolean = ValidateGridRow(dgvDbdList, e.Item.Caption, True)
        If blnValidate = False Then
            Exit Sub
        End If

        'Set User Default Dashboard
        Dim intDashboardId As Integer = dgvDbdList.GetFocusedRowCellValue(colDashboardId)
        ' The user's default is kept on the shared drUser row and is only persisted by
        ' UpdateUserProfile.
        drUser.Item("DashboardId") = intDashboardId
        UpdateUserProfile()
    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        ' Deleting raises RowDeleted for the removed rows, and that handler saves the change.
        dgvDbdList.DeleteSelectedRows()
    End Sub

    Private Sub dgvDbdList_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvDbdList.RowDeleted
        ' Deletions are sent to the database straight away, as row edits are.
        UpdateDatatable(dtDashboard, taDashboard, "")
    End Sub
End Class
