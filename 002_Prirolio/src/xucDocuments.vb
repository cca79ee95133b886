' A user control that lists, adds and opens the document rows stored for one project. Load reads
' the docmaster rows for the project number in prjNu into dt_docma and binds them to the grid.
' Edits and deletions in the grid, and rows added from a report stream or a file picked by the
' user, are all written back through UpdateDocuments using the same adapter. prjNu must be set
' before Load runs, because it filters the query and becomes the default project of every new row.
Imports DevExpress.Utils
Imports MySqlConnector
Imports CaltaBex
Public Class xucDocuments
    Public ds_docma As New DataSet
    Public dt_docma As New DataTable
    Public ta_docma As New MySqlDataAdapter
    Public prjNu As Integer
    Public prjDesc As String
    Private Sub btnDocUpload_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDocUpload.ItemClick
    End Sub
    'This sub is used to add Report, or other files to Prirolio as a document
    'If using this procedure for RFI, FormIdKey will be "RfiMaId". This should be the field name corresponding to the request id value
    Public Sub AddReportToPrjDocs(mem As System.IO.MemoryStream, fileName As String, FormId As Integer, FormIdKey As String)
        mem.Seek(0, IO.SeekOrigin.Begin)
        Dim att = New Net.Mail.Attachment(mem, fileName, "application/pdf")
        Dim rptBytes As Byte() = mem.ToArray
        ' NewRow takes PrjMaId from the column default set in Load, so the new document joins the
        ' current project without setting it here.
        Dim newRow As DataRow = dt_docma.NewRow
        newRow.Item("DocMaDe") = fileName
        newRow.Item("DocMaBlob") = rptBytes
        newRow.Item("DocMaId") = MySqlConnections.GetMaxValue("docmaster", "DocMaId", 10000)
        'Relate the document to the specified Order Number
        newRow.Item(FormIdKey) = FormId
        dt_docma.Rows.Add(newRow)
        UpdateDocuments()
    End Sub
    Public Sub AddDocumentToPrj(FormId As Integer, FormIdKey As String)
        Dim formZero As String = ""
        Dim newRow As DataRow = dt_docma.NewRow
        Dim openFileDialog As New OpenFileDialog
        openFileDialog.Multiselect = False
        ' On cancel, newRow was never added to dt_docma, so the table is left unchanged.
        If openFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        newRow.Item("DocMaBlob") = StandardModule.UploadImage(openFileDialog.FileName)
        newRow.Item("DocMaDe") = openFileDialog.SafeFileName
        newRow.Item("DocMaDa") = Now 'Now is a default function in MySql but it did not store in this instance.
        newRow.Item("DocMaId") = MySqlConnections.GetMaxValue("docmaster", "DocMaId", 10000)
        newRow.Item(FormIdKey) = FormId
        dt_docma.Rows.Add(newRow)
        UpdateDocuments()
    End Sub
    Private Sub xucDocuments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlQuery As String = "SELECT " &
                              "docmaster.DocMaId,docmaster.DocMaDe,docmaster.DocMaLoc,docmaster.DocMaDa,docmaster.DocMaTyId,docmaster.AddCoCnId,docmaster.DocMaNo,docmaster.PrjMaId,docmaster.DocMaHy,docmaster.AlvariaCrBy,docmaster.AlvariaCrByDa,docmaster.AlvariaMoBy,docmaster.AlvariaMoByDa,docmaster.BluMaId,docmaster.RfiMaId,docmaster.SubMaId,docmaster.CorMaId,docmaster.OrdMaId,docmaster.OrdItemId,docmaster.PrjProId,docmaster.asset_ma_Id " &
                              "FROM docmaster WHERE PrjMaId =" & prjNu
        ' ta_docma is later passed to UpdateDatatable to write changes back.
        devart_mysql.LoadData(ds_docma, dt_docma, ta_docma, sqlQuery, "docmaster", True)
        StandardModule.DefALVARIAValues(dt_docma)
        With dt_docma
            .Columns("PrjMaId").DefaultValue = prjNu
        End With
        grcPrjDocs.DataSource = dt_docma
        With dgvPrjDocs
            ' Edits and deletions made in the grid are saved as soon as they happen.
            AddHandler .RowUpdated, AddressOf UpdateDocuments
            AddHandler .RowDeleted, AddressOf UpdateDocuments
            AddHandler .KeyDown, AddressOf modGridView.devGridDeleteKey
        End With
    End Sub
    Private Sub UpdateDocuments()
        modPrirolio.UpdateDatatable(dt_docma, ta_docma, "")
    End Sub
    Private Sub btnOpenDocument_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpenDocument.ItemClick
        Dim rView As DataRow = dgvPrjDocs.GetFocusedDataRow
        ' With no focused row there is nothing to open.
        If rView Is Nothing Then Exit Sub
        Dim docNu As Integer = rView.Item("DocMaId")
        StandardModule.OpenDoc(docNu, False)
    End Sub
End Class
