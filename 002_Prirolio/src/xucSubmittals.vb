' A user control that lists submittal records from the subma table in a DevExpress grid, filtered
' by a status picked in a nav bar and, in Project mode, by one project. On load it builds the
' DataTable, adapter and lookups and wires grid events. After that, each status link click changes
' the shared status parameter and refills the table. Grid edits and deletes write back through the
' same adapter. Toolbar buttons add submittals, attach files and build a cover sheet report that
' is previewed, or exported to PDF and handed to the mail client. formType and PrjMaId are read
' during load, so they must be set before the control loads.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPrinting
Imports MySqlConnector
Imports System.Net.Mail
Imports CaltaBex

Public Class xucSubmittals

    ''' <summary>
    ''' Holds the project filter. In Operations mode it is set to "%". Report runs and the
    ''' Operations new-submittal path overwrite it with a single project.
    ''' </summary>
    Public PrjMaId As String
    Public prjDesc As String
    ''' <summary>
    ''' "Project" filters by one project and allows in-grid new rows. "Operations" shows all
    ''' projects and blocks in-grid adds. Any other value leaves the query at the plain select from
    ''' subma.
    ''' </summary>
    Public formType As String = "Project"
    Public prjDirectory As String
    Public DS_Subm As New DataSet()
    Public DT_Subm As New DataTable()
    Public TA_Subm As New MySqlDataAdapter()
    Public rilSubmittals As New RepositoryItemGridLookUpEdit
    Public curStatusId As String = "10"
    ''' <summary>
    ''' One shared parameter object sits in the adapter's select command, so changing its Value is
    ''' enough to refilter on the next fill.
    ''' </summary>
    Public parStatus As New MySqlParameter()
    Private Sql As String


    ''' <summary>
    ''' Builds the adapter, query and lookups, then binds the grid. The order matters because the
    ''' parameter and default steps act on the command and table that the first load creates.
    ''' </summary>
    Private Sub LoadPrjSubmittals()

        SetupPrjSubmittalStatus()
        SetupPrjDropDown()

        'Load DataTable
        Sql = "Select * FROM subma"
        ' The later steps add parameters to TA_Subm.SelectCommand and replace its text, so they
        ' rely on this call having set up that command.
        LoadData(DS_Subm, DT_Subm, TA_Subm, Sql, "subma", False)

        'Adjust DataGridView based on form type
        Select Case formType
            Case "Project"

                'Filter DataGridView for Project
                Sql = "SELECT * FROM subma WHERE SubStId LIKE @StatusId AND PrjMaId = @PrjMaId"
                ' Only the Project query contains @PrjMaId, so this parameter is added only in
                ' that branch.
                TA_Subm.SelectCommand.Parameters.AddWithValue("@PrjMaId", PrjMaId)
                With DT_Subm
                    ' Rows added in the grid then belong to the current project without the user
                    ' picking it.
                    .Columns("PrjMaId").DefaultValue = PrjMaId
                End With

            Case "Operations"

                'Load DataGridView
                Sql = "SELECT * FROM subma WHERE SubStId LIKE @StatusId"

                ' "%" is later passed on to GetMaxValueforGroup when a new grid row is numbered,
                ' and to the log report.
                PrjMaId = "%"
                Dim PrjMaSql As String = "SELECT PrjMaId, PrjMaDe, CONCAT(PrjMaId, ' ' , PrjMaDe) AS PrjMaIdDe, PrjStPhId FROM prjma"

                'Column Updates
                colPrjMaId_Subm.ColumnEdit = rilPrj

                colPrjMaId_Subm.Visible = True
                colPrjMaId_Subm.VisibleIndex = 0

                ' In Operations mode, new submittals come only from the New Submittal button,
                ' which first asks for a project.
                dgvPrjSubmittals.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
                dgvPrjSubmittals.OptionsView.NewItemRowPosition = NewItemRowPosition.None


        End Select

        'Setup Parameters
        With parStatus
            .Direction = ParameterDirection.Input
            .ParameterName = "@StatusId"
            .MySqlDbType = MySqlDbType.VarChar
            .Value = curStatusId
        End With

        'Load Data
        TA_Subm.SelectCommand.CommandText = Sql
        ' The status parameter is added after the text is replaced, so both queries get @StatusId.
        TA_Subm.SelectCommand.Parameters.Add(parStatus)
        FillDatatable(DT_Subm, TA_Subm, False)

        'Set defaut values in DataTable
        With DT_Subm
            ' These defaults are set after the fill, so they affect only rows added from now on.
            .Columns("SubMaDaSch").DefaultValue = DateTimeMySqlFormat(Now)
            .Columns("SubStId").DefaultValue = "10"
            .Columns("SubMaBy").DefaultValue = curUser
        End With

        'Setup Seis Default Values
        DefALVARIAValues(DT_Subm)

        'Setup Submittals Lookup
        With rilSubmittals
            .DataSource = DT_Subm
            .ValueMember = "SubMaId"
            .DisplayMember = "SubMaDe"

            DefaultRepGridItemLookup(rilSubmittals, False)

            CType(.View, GridView).Columns("SubMaDe").Visible = True
            CType(.View, GridView).Columns("SubMaNu").Visible = True

        End With

        'Setup Lookup
        colSubMaRs.ColumnEdit = rilSubmittals

        'Setup Grid
        grcPrjSubmittals.DataSource = DT_Subm

        With dgvPrjSubmittals

            'Handlers
            AddHandler .RowUpdated, Sub() UpdatePrjSubmittals()
            AddHandler .RowDeleted, Sub() UpdatePrjSubmittals()
            AddHandler .KeyDown, AddressOf modGridView.devGridDeleteKey
            AddHandler .InitNewRow, AddressOf dgvPrjSubmittals_InitNewRow

        End With

        'Setup Columns
        colSubStId.ColumnEdit = rilSubmSt
        colSubMaBy.ColumnEdit = rilAddFnLnCo
        colAlvariaCrBy_Subm.ColumnEdit = rilEmployees
        colAlvariaMoBy_Subm.ColumnEdit = rilEmployees
        colSubMaReqBy.ColumnEdit = rilAddFnLnCo
        colSubMaVe.ColumnEdit = rilAddFnLnCo
        colSubMaTo.ColumnEdit = rilAddFnLnCo
        colSubMaAppBy.ColumnEdit = rilAddFnLnCo

    End Sub


    ''' <summary>
    ''' Reads the status id from the clicked link's Tag and refills using the shared parameter.
    ''' Nothing else is rebuilt.
    ''' </summary>
    Private Sub NavLinkClick()
        'Get Menu Tag
        curStatusId = nbcStatus.SelectedLink.Item.Tag
        parStatus.Value = curStatusId

        'Load Data
        FillDatatable(DT_Subm, TA_Subm, True)
    End Sub


    ''' <summary>
    ''' Writes all pending changes in DT_Subm through TA_Subm. It is called after grid edits,
    ''' deletes, new rows, uploads and the sent date.
    ''' </summary>
    Private Sub UpdatePrjSubmittals()
        UpdateDatatable(DT_Subm, TA_Subm, "")
    End Sub

    Private Sub xucSubmittals_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadPrjSubmittals()
        ' The nav bar is set up after the data load and receives curStatusId as its starting
        ' selection. The click handler is attached only afterwards.
        SetupNavBar(nbcStatus, DT_SubmSt, "EntityItemId", "EntityItemDesc", curStatusId)
        AddHandler nbcStatus.LinkClicked, AddressOf NavLinkClick
    End Sub


    ''' <summary>
    ''' Gives a grid-added row its key from GetMaxValue, and its number from the highest SubMaNu
    ''' within the current PrjMaId.
    ''' </summary>
    Private Sub dgvPrjSubmittals_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvPrjSubmittals.InitNewRow

        'Get and set Default Values
        Dim MaxKey As Integer = GetMaxValue("subma", "SubMaId", 10000)

        Dim dr As DataRow = dgvPrjSubmittals.GetDataRow(e.RowHandle)
        dr("SubMaId") = MaxKey
        dr("SubMaNu") = GetMaxValueforGroup("subma", "SubMaNu", "PrjMaId", PrjMaId, 1, 1)

    End Sub


    Private Sub btnPrjSubmPreview_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPreview.ItemClick

        'Get Data Row
        Dim dr As DataRow = dgvPrjSubmittals.GetFocusedDataRow

        If IsNothing(dr) Then
            XtraMessageBox.Show("Please select a submittal and try again.")
            Exit Sub
        End If

        ' Action 10 previews the cover sheet only.
        RunSubmReport(10, dr)

    End Sub


    Private Sub btnPrjSubmSend_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSend.ItemClick

        'Get Data Row
        Dim dr As DataRow = dgvPrjSubmittals.GetFocusedDataRow

        'Check for nothing in row
        If IsNothing(dr) Then
            XtraMessageBox.Show("Please select a submittal and try again.")
            Exit Sub
        End If

        'Check for No Recipient
        If IsDBNull(dr("SubMaTo")) Then
            XtraMessageBox.Show("No Recipient is Selected for this Submittal.", "Preview Submittal Cover Sheet", MessageBoxButtons.OK)
            Exit Sub
        End If

        ' Action 20 exports the cover sheet to PDF and prepares an email.
        RunSubmReport(20, dr)

    End Sub


    Private Sub btnPrjSubmRptLog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSubLog.ItemClick

        'Run Subm Log Report
        Dim rpt As New rptSubLog
        ' Uses whatever PrjMaId currently holds, which may be "%" or a project set by an earlier
        ' report run or new submittal.
        rpt.prjNu = PrjMaId
        PreviewReport(rpt)

    End Sub


    ''' <summary>
    ''' Checks the row, builds the cover sheet for one submittal, then acts on it. Action 10
    ''' previews, 20 exports and emails, and any other value does nothing after the setup.
    ''' </summary>
    Sub RunSubmReport(action As Integer, dr_subma As DataRow)

        ' This overwrites the control's PrjMaId, folder and description with the row's project.
        ' Later logs and new rows use it.
        PrjMaId = dr_subma("PrjMaId")
        prjDirectory = GetPrjDirectory(GetProjectDataRow(PrjMaId))
        prjDesc = GetPrjDesc(PrjMaId)

        'Check for a Recipient
        If IsDBNull(dr_subma("SubMaTo")) Then
            XtraMessageBox.Show("No Recipient is Selected for this Submittal.", "Preview Submittal Cover Sheet", MessageBoxButtons.OK)
            Exit Sub
        End If

        'Check for a Description
        If IsDBNull(dr_subma("SubMaDe")) Then
            XtraMessageBox.Show("No Description is entered for this Submittal.", "Preview Submittal Cover Sheet", MessageBoxButtons.OK)
            Exit Sub
        End If

        'Setup Variables
        Dim SubmittalId, SubmittalRev, Submittal As String

        'Get Submittal Number for File Name
        SubmittalId = ""
        If Not IsDBNull(dr_subma("SubMaNu")) Then
            SubmittalId = dr_subma("SubMaNu").ToString
        End If

        'Format Fields
        SubmittalId = Format(SubmittalId, "###.00")
        ' Any period becomes an underscore, e.g. a formatted 3.00 becomes 3_00, so the file name
        ' gets no extra dot before .pdf.
        SubmittalId = Replace(SubmittalId, ".", "_")

        'Setup Variables
        Dim SubmMaId As Integer = dr_subma("SubMaId")

        'Create instance of Report
        Dim rpt As New rptSubMa

        'Setup Datatable
        Dim DT_Subm As New DataTable
        Dim TA_Subm As New MySqlDataAdapter

        'Setup Sql
        Dim rptSql As String = "SELECT * FROM v_submarpt WHERE SubMaId=" & SubmMaId

        LoadDataSimple(DT_Subm, TA_Subm, rptSql, "submarpt")
        rpt.DataSource = DT_Subm
        rpt.rppSubmittalId.Value = SubmMaId

        ' Looks up the recipient contact by key. If no row is found, the salutation is empty.
        Dim dr_Entity As DataRow = dtAddCoCnInfo.Rows.Find(dr_subma("SubMaTo"))
        Dim sendTo As String

        If IsNothing(dr_Entity) Then
            sendTo = ""
        Else
            sendTo = dr_Entity("AddCnFnLn")

        End If

        Dim strCurPrjDir As String = prjDirectory & defFolderSubm & "\"
        ' For example, project 1234, number 3_00 and description "Door Hardware" give
        ' 1234_3_00_Door Hardware.pdf. The next step turns the space into an underscore before
        ' CleanFilePart runs.
        Submittal = PrjMaId + "_" + SubmittalId + "_" & dr_subma("SubMaDe") & ".pdf"
        Submittal = Submittal.Replace(" ", "_")
        Submittal = frmProposals.CleanFilePart(Submittal)

        rpt.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
        rpt.rptPrjHdr.ReportSource = PrjHdrReport(PrjMaId)

        Dim Description = prjDesc

        'Set a Subject for Sent Email
        Dim emlNU As String = ""
        Dim emlDE As String = dr_subma("SubMaDe")

        ' A missing number leaves emlNU empty in the subject and body.
        If IsDBNull(dr_subma("SubMaNu")) Then
        Else
            emlNU = dr_subma("SubMaNu")
        End If

        ' A missing vendor needs the user's consent to go on. A failed vendor lookup is caught,
        ' and the label keeps its designed text.
        If IsDBNull(dr_subma("SubMaVe")) Then
            Dim msg = XtraMessageBox.Show("No Vender has been selected, do you want to continue?", "Submittal Preview", MessageBoxButtons.YesNo)
            If msg = DialogResult.No Then
                Exit Sub
            End If

        Else

            Try
                rpt.lblDtlSubmVendor.Text = dtAddCoCnInfo.Rows.Find(dr_subma("SubMaVe"))("AddCoNm")
            Catch ex As Exception

            End Try

        End If

        ' Preset the preview's save folder and file name to the project's submittal folder and the
        ' built name.
        rpt.ExportOptions.PrintPreview.DefaultDirectory = strCurPrjDir
        rpt.ExportOptions.PrintPreview.DefaultFileName = Submittal

        'Show Report
        Select Case action
            Case 10
                PreviewReport(rpt)


            Case 20
                ' The PDF is written first, then its folder and name are queued in dtEmailAttList
                ' for the mail step.
                rpt.ExportToPdf(strCurPrjDir & Submittal)

                Dim eml As New MailMessage

                dtEmailAttList.Rows.Add(strCurPrjDir, Submittal)

                Dim emlSU As String = "Send Submittal"
                Dim emlSUB As String = "Submittal " + emlNU + " " + emlDE + " for: " + Description
                Dim emlBO As String = sendTo & "," & Environment.NewLine & Environment.NewLine & _
                    "Attached is Submittal " + emlNU + " " + emlDE + " for: " + Description + Environment.NewLine & Environment.NewLine & _
                    "Thanks," + Environment.NewLine & Environment.NewLine & _
                     curUserFullName + Environment.NewLine & _
                     curCompanyName + Environment.NewLine & _
                     curCompanyAddress + Environment.NewLine & _
                     curUserEmail + Environment.NewLine & _
                     curUserPhone

                'Add Email into TO field or leave blank for Manual
                Dim emlTO As Integer
                If IsDBNull(dr_subma("SubMaTo")) Then
                    XtraMessageBox.Show("No Contact Assigned, you will have to add in Email Client")
                Else
                    emlTO = dr_subma("SubMaTo")

                End If

                ' Passes the recipient contact id to the address helper before the mail client is
                ' chosen.
                AddEmailAddresses(emlTO)
                Select Case emailApplication
                    Case ClientApp.iOutlook
                        SendOutlookEmail(emlSUB, emlBO)

                        'Set Sent Date
                        If IsDBNull(dr_subma("SubMaDaSen")) Then
                            dr_subma("SubMaDaSen") = Now
                            UpdatePrjSubmittals()
                        End If
                    Case ClientApp.iThunderbird


                    Case ClientApp.icOutlook

                End Select

            Case 30

        End Select

    End Sub


    ''' <summary>
    ''' Lets the user pick a file for the focused submittal, stores what UploadImage returns in
    ''' SubMaFile and saves. DefaultExt only fills in an extension the user leaves off and sets no
    ''' filter.
    ''' </summary>
    Private Sub btnUploadFile_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpload.ItemClick

        Dim dr As DataRow = dgvPrjSubmittals.GetFocusedDataRow

        If IsNothing(dr) Then
            XtraMessageBox.Show("Please select a submittal and try again.")
            Exit Sub
        End If

        Dim path As String = ""
        Dim safeName As String = ""
        Dim ext As String = ".pdf"

        Dim fileChooser As OpenFileDialog = New OpenFileDialog()
        fileChooser.DefaultExt = ext

        If (fileChooser.ShowDialog() = DialogResult.OK) Then

            safeName = fileChooser.SafeFileName
            path = fileChooser.FileName

            dr("SubMaFile") = UploadImage(path)
            UpdatePrjSubmittals()

        End If

    End Sub


    ''' <summary>
    ''' Project mode uses the current PrjMaId. Operations mode asks for a project through the
    ''' project form before the description prompt.
    ''' </summary>
    Private Sub btnNewSubmittal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNewSubmittal.ItemClick

        'Setup Variables
        Dim tableName As String
        Dim keyField As String
        Dim key As Integer
        Dim dr As DataRow

        Select Case formType

            Case "Project"


            Case "Operations"

                Dim prjForm As New frmPrjUser
                FillPrjMa("1", "%")
                prjForm.diaPrjSelect = True
                prjForm.ShowDialog()

                If prjForm.DialogResult = DialogResult.Cancel Then
                    Exit Sub
                Else

                    ' A row is only taken when the grid validates. Otherwise no submittal is
                    ' added.
                    If ValidateGridRow(prjForm.dgvProjects, "Select Valid Project", True) Then
                        Dim row As DataRow = prjForm.dgvProjects.GetFocusedDataRow
                        PrjMaId = row("PrjMaId")

                        ' A project id of 0 is rejected.
                        If PrjMaId = 0 Then
                            XtraMessageBox.Show("Please Select a Valid Project and try again.", "New Submittal")

                            Exit Sub

                        End If

                    Else
                        Exit Sub
                    End If

                End If

        End Select

        'Add Submittal Description
        Dim Treatment As String = XtraInputBox.Show("New Submittal", "New Submittal", "")

        'Add check for null treatment entry
        If Treatment = "" Then
            XtraMessageBox.Show("Please enter a Submittal Description and try again.", "New Submittal")
            Exit Sub
        End If

        'Setup Variables
        tableName = DT_Subm.TableName
        keyField = colSubMaId.FieldName

        'Insert vales into the DataTable
        key = GetMaxValue(tableName, keyField, 10000)
        ' NewRow applies the column defaults set at load, such as status, date and user.
        dr = DT_Subm.NewRow()

        'Add Values to dr
        dr(keyField) = key
        dr("PrjMaId") = PrjMaId
        dr("SubMaDe") = Treatment
        DT_Subm.Rows.Add(dr)

        UpdatePrjSubmittals()

    End Sub


    Private Sub btnAddNewContact_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddNewContact.ItemClick
        AddNewContact()
    End Sub


    Private Sub btnDelete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDelete.ItemClick
        ' Deleting raises RowDeleted, whose handler saves the change.
        dgvPrjSubmittals.DeleteSelectedRows()
    End Sub


    Private Sub dgvPrjSubmittals_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvPrjSubmittals.PopupMenuShowing
        'Show Popup
        If e.MenuType = GridMenuType.Column Then Return
        popSubmittals.ShowPopup(MousePosition)
    End Sub


End Class
