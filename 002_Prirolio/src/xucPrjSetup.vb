' Manages one project's team as a user control. On load it fills a DataTable with the project_team
' rows for ProjectId through an adapter kept in a field, binds that table to a grid with lookup
' editors, and writes grid edits and deletions back through the same adapter. Ribbon buttons add
' contacts or companies, build a contact-list report from vw_project_team, email the grid's
' contacts, or export an email-list report to an xlsx file. Callers set ProjectId, prjDesc and
' prjDirectory before these run.
Imports System.Drawing.Design
Imports MySqlConnector
Imports DevExpress.XtraPrinting
Imports DevExpress.DataAccess.Sql
Imports CaltaBex

Public Class xucPrjSetup
    Dim dtProjectTeam As New DataTable
    ''' <summary>
    ''' Replaced in LoadPrjContacts; the SELECT it holds is what later refills and UpdateDatatable
    ''' calls reuse.
    ''' </summary>
    Dim taProjectTeam As New MySqlDataAdapter
    Public prjDesc As String
    Public prjDirectory As String
    Public ProjectId As Integer


    Public Sub RunContactList()
        Dim clsDa As New DataTable
        Dim daAdapater As New MySqlDataAdapter
        ' ProjectId is an Integer, so only digits are concatenated into the filter; left at its
        ' default, the query selects rows whose ProjectId is 0.
        Dim SqlString As String = "SELECT * FROM vw_project_team WHERE ProjectId=" & ProjectId

        LoadDataTable(clsDa, daAdapater, SqlString, True)
        Dim rptPrjContacts As New rptPrjContacts
        rptPrjContacts.rptCompanyHdr.ReportSource = GetPrirolioHeaderReport()
        rptPrjContacts.rptPrjHdr.ReportSource = PrjHdrReport(ProjectId)
        rptPrjContacts.DataSource = clsDa
        'LABEL (ADDITIONAL)
        rptPrjContacts.lblCompanyPhone.DataBindings.Add("Text", clsDa, "AddCoPh", "P: {0:(###) ###-####}")
        rptPrjContacts.lblCompanyFax.DataBindings.Add("Text", clsDa, "AddCoFa", "F: {0:(###) ###-####}")
        rptPrjContacts.ShowRibbonPreview()
    End Sub
    Private Sub btnAddContacts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddContacts.ItemClick
        AddPrjContacts(ProjectId)
        ' The table is refilled after the insert so the grid shows the new team rows.
        FillDatatable(dtProjectTeam, taProjectTeam, True)
    End Sub

    Private Sub btnAddMeeting_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddMeeting.ItemClick

    End Sub

    Private Sub btnContactList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContactList.ItemClick
        RunContactList()
    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        ' The deletion raises RowDeleted, which LoadPrjContacts routes to UpdatePrjContacts, so it
        ' is saved at once.
        dgvPrjContacts.DeleteSelectedRows()
    End Sub

    Private Sub btnEmailContacts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEmailContacts.ItemClick
        Dim tag As String
        ' ProjectId 42 with prjDesc "Main" gives the tag "42 Main".
        tag = ProjectId & " " & prjDesc
        EmailContact(dgvPrjContacts, tag)
    End Sub

    Private Sub btnEmailExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEmailExcel.ItemClick
        bidcrm.StartWaitForm("Prirolio", "Loading...")

        Dim rptTest As New rptEmailList
        Dim dSource As SqlDataSource = rptTest.DataSource
        dSource.ConnectionParameters = connParReports

        With rptTest
            .Parameters("Project").Value = ProjectId
        End With

        ' The path is plain concatenation, so separators must come from the values; ProjectId 42
        ' names the file "42 Email List.xlsx".
        Dim xlFn As String = prjDirectory & defFolderSetup & "\" & ProjectId & " Email List.xlsx"
        Try
            rptTest.ExportToXlsx(xlFn)

            Dim prjSetupPath As String
            prjSetupPath = prjDirectory & defFolderSetup

            GoToFolder(prjSetupPath, prjDirectory, ProjectId)

            bidcrm.StopWaitForm()
        Catch ex As Exception
            ' The wait form is closed on failure too, before the message box appears.
            bidcrm.StopWaitForm()
            DevExpress.XtraEditors.XtraMessageBox.Show("Could not export the email list to " & xlFn & ":" & vbCrLf & ex.Message, "Email List", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


    End Sub

    Private Sub LoadPrjContacts()
        Dim strSQL As String

        Using mySQL As New MySqlConnection(csPrirolio)
            mySQL.Open()

            strSQL = "SELECT pt.* FROM project_team pt WHERE pt.ProjectId=" & ProjectId
            taProjectTeam = New MySqlDataAdapter(strSQL, mySQL)
            FillDatatable(dtProjectTeam, taProjectTeam, True)
        End Using

        DropDowns.SetupDropDownPrjCnCat()
        grcPrjContacts.DataSource = dtProjectTeam

        colContact.ColumnEdit = DropDowns.gluContact
        colCompany.ColumnEdit = DropDowns.rilAddCompany
        colRoleId.ColumnEdit = DropDowns.rilPrjRole
        colCategoryId.ColumnEdit = DropDowns.rilPrjContactCategories

        ' tblPrjContacts Grid Events
        With dgvPrjContacts
            ' Relaxed delegate conversion lets the parameterless UpdatePrjContacts handle both
            ' events; each committed edit or deletion sends the whole table's changes.
            AddHandler .RowUpdated, AddressOf UpdatePrjContacts
            AddHandler .RowDeleted, AddressOf UpdatePrjContacts

            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With
    End Sub
    Private Sub UpdatePrjContacts()
        UpdateDatatable(dtProjectTeam, taProjectTeam, "")
    End Sub
    Private Sub xucPrjSetup_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadPrjContacts()
    End Sub

    Private Sub btnAddCompany_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddCompany.ItemClick
        AddPrjCompany(dtProjectTeam, taProjectTeam, ProjectId)
    End Sub
End Class
