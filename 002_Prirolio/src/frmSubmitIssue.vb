' Lets the user describe an issue, pick its type, optionally paste an image, and save it as a new
' row in the issma table. Submit reads the table's columns through a query, sets column defaults,
' fills one new row, inserts it through the same adapter, then closes the form. The wait form and
' alvariaBuildWo are both reset in Finally, whether or not the save succeeds.
Imports System.ComponentModel
Imports DevExpress.Utils.Images.MetadataReader.WebP
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI

Public Class frmSubmitIssue

    Private Sub btnPasteImage_Click(sender As Object, e As EventArgs) Handles btnPasteImage.Click
        ' Clipboard.GetImage returns Nothing when the clipboard holds no image, so pasting text
        ' clears the picture.
        imgIssue.Image = Clipboard.GetImage
    End Sub

    Private Sub btnSubmit_Click(sender As Object, e As EventArgs) Handles btnSubmit.Click
        bidcrm.StartWaitForm("Prirolio", "Loading...")
        Try
        Dim dsIssReq As New DataSet
        Dim dtIssRec As New DataTable, daIssRec As New MySqlConnector.MySqlDataAdapter
        Dim dtIssOper As New DataTable, daIssOper As New MySqlConnector.MySqlDataAdapter
        Dim dtUsersCompany As New DataTable, daUsersCompany As New MySqlConnector.MySqlDataAdapter
        Dim dtMSPRes As New DataTable, daMSPRes As New MySqlConnector.MySqlDataAdapter
        Dim dtSupEnhIss As New DataTable, daSupEnhIss As New MySqlConnector.MySqlDataAdapter
        Dim dtUsers As New DataTable, daUsers As New MySqlConnector.MySqlDataAdapter
        Dim drNew As DataRow
        Dim atCommand As String
        Dim issId As Integer


        ' Holds the current curCorId only while this submit runs, and Finally puts it back to 0.
        alvariaBuildWo = modUsers.curCorId

        ' Fill leaves any rows this query returns Unchanged, so Update later inserts only the new
        ' row.
        atCommand = "SELECT * FROM issma WHERE IssMaStId = 0 AND CorMaId=0"
        LoadDataTableOperations(dtIssRec, daIssRec, atCommand)

        dsIssReq.Tables.Add(dtIssRec)

        dsIssReq.Tables.Add(dtIssOper)
        With dtIssRec
            .Columns("IssMaRes").DefaultValue = modUsers.curUser
            .Columns("PrjMaId").DefaultValue = 100020
            .Columns("IssMaStId").DefaultValue = 0
            ' The due date is three days after submission, at the same time of day.
            .Columns("IssMaDaDue").DefaultValue = DateTimeMySqlFormat(Now.AddDays(3))
            DefALVARIAValues(dtIssRec)
            ' Set after DefALVARIAValues, so this default wins if that call also sets CorMaId.
            .Columns("CorMaId").DefaultValue = alvariaBuildWo
        End With
        drNew = dtIssRec.NewRow
        drNew("IssMaDe") = medIssue.Text
        ' Setting the value here means the curUser default above never applies to this row.
        drNew("IssMaRes") = bidcrm.idTyAmbitus.KT5.idResource.Ken
        drNew("IssMaTyId") = ragIsssueType.EditValue()

        ' Runs after the three fields are set, so any of them it writes is the value that is
        ' saved.
        ALVARIAValues(drNew)
        Dim converter = New System.Drawing.ImageConverter
        ' No image is an empty array, as .NET's converter gives (Mono's gives the text "(none)").
        Dim imageInBytes As Byte() = If(imgIssue.Image Is Nothing, New Byte() {}, CType(converter.ConvertTo(imgIssue.Image, GetType(Byte())), Byte()))
        drNew("IssMaImage") = imageInBytes

        dtIssRec.Rows.Add(drNew)

        ' Saved back to the operations database it was read from (UpdateDatatable writes to the instance database).
        Using cnOperations As New MySqlConnector.MySqlConnection(csPrirolioOperations)
            daIssRec.SelectCommand.Connection = cnOperations
            SetupAutoIncrement(daIssRec, "IssMaId")
            ' Only drNew is in the Added state, so this issues a single INSERT.
            daIssRec.Update(dtIssRec)
        End Using

        ' Read only after the save, because the generated IssMaId has to come back from the
        ' insert into this row.
        issId = drNew("IssMaId")


        ' Reached only if the save succeeds; otherwise the exception propagates after Finally and
        ' the form stays open.
        Me.Close()

        Finally
        alvariaBuildWo = 0
        bidcrm.StopWaitForm()
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub medIssue_EditValueChanged(sender As Object, e As EventArgs) Handles medIssue.EditValueChanged

    End Sub

    Private Sub frmSubmitIssue_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
