' Loads one project's proposals and scopes from MySQL into data tables shown in grids. When
' proposal item pricing is on, it also loads pay-item rows, linked to each proposal through a
' DataSet relation. Grid edits and deletes are written back at once through UpdateProposals and
' UpdatePrjScopes. With pricing on, those saves also re-sync the proposal items. Sending or
' previewing goes through Proposal_Send, which names the file, picks the built-in or a configured
' report, then either previews it or exports a PDF and starts an email. The Load handler must run
' first because it fills drPrj, which every later step reads.
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.ToastNotifications
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports MySqlConnector
Imports Newtonsoft.Json.Linq
Imports CaltaBex
Imports CaltaBex.clsCostModel
Imports Prirolio.frmProjects
Imports Prirolio.modProjects

Partial Public Class frmProposals
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Proposals"

    Private Sub frmProposals_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Read before LoadPrjProposals is called, because that method decides which grids and tabs
        ' to set up from this flag.
        ProposalItemPricing = CBool(GetInstanceSetting("Proposal Pricing"))


        LoadDefScopes()

        ' prjNu must match an existing prjma row: drPrj is taken as the first filled row, and
        ' Rows(0) throws when nothing matched.
        Using connPrj As New MySqlConnection(csPrirolio)
            connPrj.Open()
            Dim sqlPrj = $"SELECT * FROM prjma WHERE PrjMaId={prjNu}"
            taPrj = New MySqlDataAdapter(sqlPrj, connPrj)
            taPrj.FillSchema(dtPrj, SchemaType.Source)
            taPrj.Fill(dtPrj)
            drPrj = dtPrj.Rows(0)

            prjDirectory = GetPrjDirectory(drPrj, False)
        End Using
        LoadPrjProposals()

        ' A zero woId means ordinary proposals and uses the proposal folder; any other value is a
        ' change order and uses the change-order folder.
        If woId = 0 Then
            ProposalDirectory = $"{prjDirectory}{defFolderProposal}\"
        Else
            ProposalDirectory = $"{prjDirectory}{defFolderChangeOrder}\"
        End If

        colPrjProStId.ColumnEdit = gluPrjStPh
        ' Entering either grid with the mouse makes it actGrid, the grid that later shared actions
        ' act on.
        AddHandler dgvProposals.MouseEnter, AddressOf dgv_Click
        AddHandler dgvPrjScopes.MouseEnter, AddressOf dgv_Click
        Dim proposal_expiration_days As Integer = CInt(GetInstanceSetting("Proposal Expiration Days"))

        SetupPrirolioCommands(Me.Name, RibbonControl)
        ' Only the exact value "1" shows the folder and send buttons; any other setting value
        ' hides both.
        If GetInstanceSetting("Project Folders") = "1" Then
            btnProposalFolder.Visibility = BarItemVisibility.Always
            btnSendProposal.Visibility = BarItemVisibility.Always
        Else
            btnProposalFolder.Visibility = BarItemVisibility.Never
            btnSendProposal.Visibility = BarItemVisibility.Never
        End If
        ' The call button is shown only when the user has a non-empty VOIP Service setting.
        If GetUserSetting("VOIP Service") = "" Then
            btnCall.Visibility = BarItemVisibility.Never
        Else
            btnCall.Visibility = BarItemVisibility.Always
        End If
        dgvProposalItems.OptionsSelection.MultiSelect = True

        SystemGridLayout(dgvProposals, proposalLayoutId)
        SystemGridLayout(dgvProposalItems, itemLayoutId)
    End Sub
    ''' <summary>
    ''' Sets the proposal total to the project's original contract price, whatever the proposal's
    ''' items hold. Both send paths call this before saving, so the report reads that total.
    ''' </summary>
    Public Sub UpdateProposalPricing(dr As DataRow)

        dr!PrjProTotal = drPrj!PrjMaContPriceOriginal

    End Sub
    Public Sub LoadPrjProposals()

        ' Recomputes the directory and sets costModelType from woId. For example, woId 7 gives the
        ' change-order folder and costModelType 2, while woId 0 gives the proposal folder and 1.
        prjDirectory = GetPrjDirectory(drPrj, False)

        If woId = 0 Then
            ProposalDirectory = $"{prjDirectory}{defFolderProposal}\"
            costModelType = 1
        Else
            ProposalDirectory = $"{prjDirectory}{defFolderChangeOrder}\"
            costModelType = 2
        End If

        ' Proposals and scopes are filtered by both project and work order, so woId 0 returns only
        ' the rows that belong to no change order.
        Dim sqlPrjProCn As String = $"SELECT * FROM prjprocn WHERE PrjMaId = {prjNu} AND CorMaId={woId}"
        LoadData(dsProposals, DT_PrjProCn, TA_PrjProCn, sqlPrjProCn, "prjprocn", True)

        Dim sqlPrjProScopes As String = $"SELECT * FROM prjproscopes WHERE PrjMaId={prjNu} AND CorMaId={woId}"
        LoadData(dsProposals, dtPrjProScopes, taPrjProScopes, sqlPrjProScopes, "prjproscopes", True)

        SetupAutoIncrement(taPrjProScopes, "PrjProScopeId")

        If ProposalItemPricing = True Then
            pgrProposalItems.Visible = True

            Select Case woId
                Case 0
                    ' With woId 0 only items with a null EstimateId are loaded; otherwise only
                    ' items whose EstimateId equals woId. The join adds each pay item's number,
                    ' description, quantity, unit, prices, cost, margin and notes.
                    sqlProposalItems = $"SELECT pi.*,pay.CmoPayNo,pay.CmoPayDe,pay.CmoPayQt,pay.CmoPayUm,pay.CmoPayUp,pay.CmoPayUnitBal,pay.CmoPayCostUp,pay.CmoPayCostMargin,pay.CmoPayNotes FROM proposal_items pi JOIN cmopayma pay ON pi.PayItemId=pay.CmoPayId WHERE ProjectId={prjNu} AND EstimateId IS NULL"
                Case Else
                    sqlProposalItems = $"SELECT pi.*,pay.CmoPayNo,pay.CmoPayDe,pay.CmoPayQt,pay.CmoPayUm,pay.CmoPayUp,pay.CmoPayUnitBal,pay.CmoPayCostUp,pay.CmoPayCostMargin,pay.CmoPayNotes FROM proposal_items pi JOIN cmopayma pay ON pi.PayItemId=pay.CmoPayId WHERE ProjectId={prjNu} AND EstimateId={woId}"
            End Select

            ' The sync runs before the items are loaded, so the loaded table already reflects the
            ' current proposals.
            ExecuteSyncProposalItems(prjNu)

            colAllPayItems.Visible = True
            tpgProposalItems.PageVisible = True

            LoadDataTable(dtProposalItems, taProposalItems, sqlProposalItems, True)
            ' The items table must belong to dsProposals before the relation can link PrjProCnId
            ' to ProposalId. The final False creates no constraints, so item rows are not checked
            ' against the proposals table.
            dsProposals.Tables.Add(dtProposalItems)
            taProposalItems.UpdateCommand = cmdUpdateProposalItems
            dsProposals.Relations.Add("ProposalItems", DT_PrjProCn.Columns("PrjProCnId"), dtProposalItems.Columns("ProposalId"), False)

            ' Master-detail binding: the items source uses the proposals source with the relation
            ' name as DataMember, so the items grid lists only the focused proposal's items.
            bsProposals.DataSource = DT_PrjProCn
            grcProposals.DataSource = bsProposals

            bsPropoalsItems.DataSource = bsProposals
            bsPropoalsItems.DataMember = "ProposalItems"
            grcProposalItems.DataSource = bsPropoalsItems

        Else

            ' With pricing off the grid is bound straight to the table, and the items tab and
            ' all-pay-items column are hidden.
            colAllPayItems.Visible = False
            tpgProposalItems.PageVisible = False
            grcProposals.DataSource = DT_PrjProCn

        End If

        ' Defaults for rows added in the grids: new proposals start with AllPayItems 0 and the
        ' default status, and new scopes carry the current project and work order.
        DT_PrjProCn.Columns("AllPayItems").DefaultValue = 0
        DT_PrjProCn.Columns("PrjProStId").DefaultValue = defProjectStatus

        dtPrjProScopes.Columns("PrjMaId").DefaultValue = prjNu
        dtPrjProScopes.Columns("CorMaId").DefaultValue = woId
        DefALVARIAValues(dtPrjProScopes)

        SetupEntity(4, dtScopeGroup, taScopeGroup, rilScopeGroup, "")
        colPrjProScopeType.ColumnEdit = rilScopeGroup

        ' Default values are applied after the bindings are set, with the project row and woId
        ' passed in.
        DefaultValuesProposals(DT_PrjProCn, drPrj, woId)

        grcPrjScopes.DataSource = dtPrjProScopes

        ' Delete keys pressed in the proposals grid are routed to the shared delete handler.
        AddHandler dgvProposals.KeyDown, AddressOf devGridDeleteKey

        colAddCoCnId.ColumnEdit = gluAddCoFnLn
        colprjProSubBy.ColumnEdit = rilEmployees

    End Sub
    ''' <summary>
    ''' Saves proposal changes. With pricing on it then re-syncs and refills the items, so items for
    ''' added or removed proposals appear at once.
    ''' </summary>
    Private Sub UpdateProposals()
        UpdateDatatable(DT_PrjProCn, TA_PrjProCn, "")
        If ProposalItemPricing = True Then
            ExecuteSyncProposalItems(prjNu)
            FillDatatable(dtProposalItems, taProposalItems, True)
        End If
    End Sub
    Private Sub UpdateProposalItems()
        UpdateDatatable(dtProposalItems, taProposalItems, "SELECT * FROM proposal_items")
    End Sub
    ''' <summary>
    ''' Each committed row edit is saved immediately, not batched.
    ''' </summary>
    Private Sub dgvProposals_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvProposals.RowUpdated

        UpdateProposals()

    End Sub
    ''' <summary>
    ''' Deletes, including those from the delete button below, are also saved immediately.
    ''' </summary>
    Private Sub dgvProposals_RowDeleted(sender As Object, e As RowDeletedEventArgs) Handles dgvProposals.RowDeleted

        UpdateProposals()

    End Sub
    ''' <summary>
    ''' If the save throws, local scope edits are dropped: the table is cleared and refilled from
    ''' the database, after the user is told.
    ''' </summary>
    Private Sub UpdatePrjScopes()

        Try
            UpdateDatatable(dtPrjProScopes, taPrjProScopes, "")
        Catch ex As Exception
            XtraMessageBox.Show("Could not Update Scope, refreshing data.", "Scope Update")
            dtPrjProScopes.Clear()
            FillDatatable(dtPrjProScopes, taPrjProScopes, False)
        End Try

    End Sub
    ''' <summary>
    ''' Needs a focused row with a contact. The row is found again by its primary key after
    ''' UpdateProposals, so Proposal_Send gets the row as it is in DT_PrjProCn after the save.
    ''' </summary>
    Private Sub ProposalPreview()

        Dim dgv As GridView = grcProposals.FocusedView
        Dim dr As DataRow = dgv.GetFocusedDataRow()
        If IsNothing(dr) = True Then
            XtraMessageBox.Show("No contact selected, please select a recipient and try again.", "Preview Proposal")
            Exit Sub
        End If
        If IsDBNull(dr!AddCoCnId) = True Then
            XtraMessageBox.Show("No contact selected, please select a recipient and try again.", "Preview Proposal")
            Exit Sub
        End If
        UpdateProposalPricing(dr)
        UpdateProposals()

        Dim PrjProCnId As Integer = dr!PrjProCnId
        Dim DR_PrjProCn As DataRow = DT_PrjProCn.Rows.Find(PrjProCnId)

        Proposal_Send(DR_PrjProCn, drPrj)

    End Sub
    ''' <summary>
    ''' Each selected proposal is priced, saved and sent without preview, one at a time. A failure
    ''' on one row is reported inside Proposal_Send and the loop goes on to the next.
    ''' </summary>
    Private Sub SendProposal()

        Dim dgw As GridView = grcProposals.FocusedView
        Dim selectedrows() As Integer = dgw.GetSelectedRows()
        For i = 0 To dgw.GetSelectedRows.Count - 1
            ' declare the data row and and bind it to selected row
            Dim dr As DataRow = dgw.GetDataRow(selectedrows(i))

            UpdateProposalPricing(dr)
            UpdateProposals()

            Proposal_Send(dr, drPrj, False)
        Next

    End Sub

#Region "Proposal Subs"

    ''' <summary>
    ''' With Preview True the report is shown and the method returns before any email step. With
    ''' False the PDF is written to ProposalDirectory, queued in dtEmailAttList, and an email path
    ''' is chosen from the user's email application.
    ''' </summary>
    Sub Proposal_Send(DR_PrjProCn As DataRow,
                         dr_PrjInfo As DataRow,
                         Optional Preview As Boolean = True)

        ' Every exit path below closes this wait form, either in a branch or in the Catch.
        StartWaitForm("Preparing Proposal", "Loading...")

        Dim rptProposals As XtraReport = Nothing
        Dim strHtml As String = String.Empty

        ' Each check below throws ApplicationException, which the Catch at the end turns into one
        ' error message.
        Try
            If DR_PrjProCn Is Nothing Then
                Throw New ApplicationException("No proposal row is selected.")
            End If
            ' The report prints the proposal being sent, also when several selected proposals are sent in turn.
            Dim ProposalId = DR_PrjProCn!PrjProCnId

            If IsDBNull(DR_PrjProCn!AddCoCnId) Then
                Throw New ApplicationException("The proposal does not have a contact assigned.")
            End If

            Dim proposalAddCoCnId As Integer = CInt(DR_PrjProCn!AddCoCnId)
            ' The contact is looked up by primary key in the address-book contact table, not taken
            ' from the proposal row.
            Dim proposalCoCnInfo As DataRow = dtAddCoCnInfo.Rows.Find(proposalAddCoCnId)

            If proposalCoCnInfo Is Nothing Then
                Throw New ApplicationException("Could not find the proposal contact in the address book.")
            End If

            Dim proposalCoNm As String =
        If(IsDBNull(proposalCoCnInfo!AddCoNm), String.Empty, CStr(proposalCoCnInfo!AddCoNm).Trim())

            If String.IsNullOrWhiteSpace(proposalCoNm) Then
                Throw New ApplicationException("The proposal contact is missing a company name.")
            End If

            Dim strCoAbb As String

            ' Without an abbreviation, one is made from the company name through
            ' RemoveSpecialCharacters, falling back to "Company" if nothing is left. It is written
            ' back to the company master so later sends reuse it. The contact row is then found
            ' again after the address-book tables are updated.
            If IsDBNull(proposalCoCnInfo!AddCoAbb) OrElse String.IsNullOrWhiteSpace(CStr(proposalCoCnInfo!AddCoAbb)) Then
                Dim generatedCoAbb As String = RemoveSpecialCharacters(proposalCoNm)

                If String.IsNullOrWhiteSpace(generatedCoAbb) Then
                    generatedCoAbb = "Company"
                End If

                strCoAbb = generatedCoAbb

                Dim drCoMa = DT_AddCoMa.Rows.Find(proposalCoCnInfo!AddCoNu)

                If drCoMa IsNot Nothing Then
                    drCoMa!AddCoAbb = generatedCoAbb
                    UpdateAddressBookTables()

                    proposalCoCnInfo = dtAddCoCnInfo.Rows.Find(proposalAddCoCnId)

                    If proposalCoCnInfo Is Nothing Then
                        Throw New ApplicationException("The proposal contact could not be reloaded after updating the company abbreviation.")
                    End If
                End If
            Else
                strCoAbb = CStr(proposalCoCnInfo!AddCoAbb).Trim()
            End If

            Dim strAddCnFn As String =
        If(IsDBNull(proposalCoCnInfo!AddCnFn), String.Empty, CStr(proposalCoCnInfo!AddCnFn).Trim())

            ' A proposal with no description is named "Proposal" in the file name and email body.
            Dim strPrjProDe As String =
        If(IsDBNull(DR_PrjProCn!PrjProDe), "Proposal", CStr(DR_PrjProCn!PrjProDe).Trim())

            Dim strPrjDe As String = GetPrjDesc(CInt(dr_PrjInfo!PrjMaId), True)

            ' The file name combines the proposal description, the current company's abbreviation,
            ' the project description and the recipient company's abbreviation.
            Dim strFileName As String =
        BuildPdfFileName(strPrjProDe, curCompanyAbb, strPrjDe, strCoAbb)

            Dim strDocPath As String = Path.Combine(ProposalDirectory, strFileName)

            ' An empty setting selects the built-in rptProposal. Any other value must parse as an
            ' integer report id, which is then looked up in rptmaster.
            Dim reportId = Convert.ToString(GetInstanceSetting("Default Proposal Report")).Trim()

            If String.IsNullOrWhiteSpace(reportId) Then
                Dim proposalReport As New rptProposal()
                Dim proposalDataSource = TryCast(proposalReport.DataSource, DevExpress.DataAccess.Sql.SqlDataSource)

                If proposalDataSource IsNot Nothing Then
                    ' Report data sources use the reporting connection, when the report's data
                    ' source is a SqlDataSource.
                    proposalDataSource.ConnectionParameters = connParReports
                End If

                With proposalReport
                    .srtHeader.ReportSource = GetPrirolioHeaderReport()
                    .Parameters("ProposalId").Value = ProposalId
                    .Parameters("WorkOrderId").Value = woId
                End With

                rptProposals = proposalReport
            Else
                ' A non-numeric id or a missing rptmaster row throws, so nothing is exported or
                ' emailed.
                Dim rptId As Integer

                If Not Integer.TryParse(reportId, rptId) Then
                    Throw New ApplicationException("Default Proposal Report setting is not a valid report id.")
                End If

                Dim customReport As New XtraReport()
                Dim dtReport As New DataTable()
                Dim sql = "SELECT * FROM rptmaster WHERE rptId = @rptId"

                Using mconn As New MySqlConnection(csPrirolio),
                  mcmd As New MySqlCommand(sql, mconn),
                  mda As New MySqlDataAdapter(mcmd)

                    mcmd.Parameters.Add("@rptId", MySqlDbType.Int32).Value = rptId
                    mda.Fill(dtReport)
                End Using

                If dtReport.Rows.Count = 0 Then
                    Throw New ApplicationException("Could not find Default Proposal Report. Please check your settings.")
                End If

                Dim drReport = dtReport.Rows(0)

                RunReport(drReport, customReport, False, False)

                Dim customDataSource = TryCast(customReport.DataSource, DevExpress.DataAccess.Sql.SqlDataSource)

                If customDataSource IsNot Nothing Then
                    customDataSource.ConnectionParameters = connParReports
                End If

                ' A configured report gets the same ProposalId and WorkOrderId parameters, set by
                ' name, as the built-in one.
                With customReport
                    .Parameters("ProposalId").Value = ProposalId
                    .Parameters("WorkOrderId").Value = woId
                End With

                rptProposals = customReport
            End If

            If rptProposals Is Nothing Then
                Throw New ApplicationException("The proposal report could not be created.")
            End If

            With rptProposals
                ' Saving from the preview defaults to the proposal folder and the same file name
                ' that the PDF export uses.
                .DisplayName = strFileName
                .ExportOptions.PrintPreview.DefaultDirectory = ProposalDirectory
                .ExportOptions.PrintPreview.DefaultFileName = strFileName

                If Preview = True Then
                    ' The wait form is closed before the preview opens, and the method exits so
                    ' that previewing never starts an email.
                    StopWaitForm()
                    DevExpress.XtraReports.UI.XtraReportPreviewExtensions _
                .ShowRibbonPreview(CType(rptProposals, DevExpress.XtraReports.IReport))
                    Exit Sub
                Else
                    .ExportToPdf(strDocPath)
                    ' The folder and file name are queued as an attachment for the email built
                    ' below.
                    dtEmailAttList.Rows.Add(New Object() {ProposalDirectory, strFileName})
                End If
            End With

            Dim strEmailAdd As String = "none"
            Dim DR As DataRow = dtAddCoCnInfo.Rows.Find(proposalAddCoCnId)

            If Not DR Is Nothing Then
                If Not IsDBNull(DR!AddCnEm) AndAlso Not String.IsNullOrWhiteSpace(CStr(DR!AddCnEm)) Then
                    strEmailAdd = CStr(DR!AddCnEm).Trim()
                End If
            End If

            Dim strEmailSub = UserProposalEmailStatement
            Dim strEmailBody = $"{strPrjProDe} for: {strPrjDe}"

            ' Recipient addresses come from the proposal's contact.
            AddEmailAddresses(proposalAddCoCnId)

            ' A null EmailApplication is treated as 0, which only closes the wait form.
            If IsDBNull(drUser!EmailApplication) Then
                emailApplication = 0
            Else
                emailApplication = drUser!EmailApplication
            End If

            Select Case emailApplication
                Case 1
                    Dim strHtmlBody As String

                    ' A null HTML preference is stored as 0 and saved to the profile, so that
                    ' later sends find a value.
                    If IsDBNull(drUser!ProposalSendHtml) Then
                        drUser!ProposalSendHtml = 0
                        UpdateUserProfile()
                    End If

                    ' When the preference is 1, the report is exported to HTML with embedded
                    ' images and used as the body. The stream is rewound to position 0 before
                    ' reading, or the reader would start at the end and return nothing.
                    If CInt(drUser!ProposalSendHtml) = 1 Then
                        Dim options As New HtmlExportOptions() With {
                    .EmbedImagesInHTML = True
                }

                        Using stream = New MemoryStream()
                            rptProposals.ExportToHtml(stream, options)
                            stream.Position = 0

                            Using reader As New StreamReader(stream)
                                strHtml = reader.ReadToEnd()
                            End Using
                        End Using

                        strHtmlBody = strHtml
                    Else
                        strHtmlBody = $"Proposal attached for {strPrjDe}"
                    End If

                    StopWaitForm()
                    SendOutlookEmail(strEmailBody, strHtmlBody)

                ' For application values other than 1, the PDF has still been exported and queued,
                ' but no email is sent here.
                Case 2
                    StopWaitForm()
                Case 3
                    StopWaitForm()

                Case Else
                    StopWaitForm()
            End Select

        Catch ex As Exception
            StopWaitForm()
            XtraMessageBox.Show($"Could not prepare the proposal. {ex.Message}", "Proposal", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Works only when the focused view is the proposals grid. It builds a plain email to the
    ''' proposal's contact, and the subject line reads project number, project description and
    ''' proposal description.
    ''' </summary>
    Private Sub SendContactEmail()

        Dim DGV As GridView = grcProposals.FocusedView
        Dim drEmail As DataRow = DGV.GetFocusedDataRow()
        If DGV.Name = "dgvProposals" Then
            If drEmail Is Nothing Then
                Exit Sub
            End If
            If IsDBNull(drEmail!AddCoCnId) = True Then
                XtraMessageBox.Show("Proposal has no contact info, please select contact to send to", "Email Contact", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim message = New System.Net.Mail.MailMessage
            Dim prjProRow = DT_PrjProCn.Rows.Find(drEmail!PrjProCnId)
            Dim addCoCnId As Integer = prjProRow!AddCoCnId
            Dim drCoCnInfo = dtAddCoCnInfo.Rows.Find(addCoCnId)
            Dim strCoAbb As String = drCoCnInfo!AddCoAbb.ToString
            Dim strCoNm As String = drCoCnInfo!AddCoNm
            Dim strCnNm As String = drCoCnInfo!addCnFnLn
            Dim strEmailSubject As String = prjProRow!prjProDe
            Dim strEmailBody As String = prjNu & " " & prjDesc & " " & drEmail!PrjProDe
            ' The body greets the contact by name, leaves blank lines for the message, then signs
            ' with the current user's name, company, address, email and phone.
            Dim strStandardEmail = strCnNm & "," & Environment.NewLine & Environment.NewLine &
                Environment.NewLine & Environment.NewLine & "Thanks," & Environment.NewLine &
                Environment.NewLine & curUserFullName &
                Environment.NewLine & curCompanyName &
                Environment.NewLine & curCompanyAddress &
                Environment.NewLine & curUserEmail &
                Environment.NewLine & curUserPhone

            AddEmailAddresses(addCoCnId)

            ' emailApplication is read here as it stands and is not reloaded from drUser, unlike
            ' in Proposal_Send.
            Select Case emailApplication
                Case 1
                    SendOutlookEmail(strEmailBody, strStandardEmail)
                Case 2
                Case 3
            End Select
        Else
            XtraMessageBox.Show("Please Select a Contact to Email!", "Email regarding Proposal", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

#End Region

    Private Sub btnSendEmail_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSendEmail.ItemClick

        ' Pending grid edits are posted and saved first, so the email uses stored values.
        PostAndUpdateCurrentRows()
        SendContactEmail()

    End Sub
    Private Sub dgvPrjScopes_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvPrjScopes.CellValueChanging


    End Sub
    Private Sub dgvPrjScopes_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvPrjScopes.InitNewRow

        Dim dgv As GridView = sender

        Dim dr = dgv.GetDataRow(e.RowHandle)

        ' New scope numbers are taken per scope type from the rows already in dtPrjProScopes; the
        ' row takes the type it is numbered for.
        dr(colPrjProScopeType.FieldName) = curScopeType
        dr(colPrjProScopeNu.FieldName) = NextScopeNumber(dtPrjProScopes, colPrjProScopeNu.FieldName, curScopeType, "PrjProScopeType")

        ' The new row is filled with its scope type and number before it reaches dgvNewRow.
        ALVARIAValues(dr, True)

        dgvNewRow(dgv, colPrjProScopeId, dr)

    End Sub
    ''' <summary>
    ''' actGrid always holds the last grid that raised one of these events.
    ''' </summary>
    Private Sub dgv_GotFocus(sender As Object, e As EventArgs)
        actGrid = sender
    End Sub
    Private Sub dgv_Click(sender As Object, e As EventArgs)
        actGrid = sender
    End Sub
    Private Sub btnAddProposal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddProposal.ItemClick
        PostAndUpdateCurrentRows()
        ' Bidders are added as proposal rows for this project and work order. With pricing on, the
        ' items are then re-synced and refilled for the new proposals.
        AddPrjBidders(prjNu, DT_PrjProCn, TA_PrjProCn, woId)
        If ProposalItemPricing = True Then
            ExecuteSyncProposalItems(prjNu)
            FillDatatable(dtProposalItems, taProposalItems, True)
        End If
    End Sub
    Private Sub btnSendProposal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSendProposal.ItemClick

        PostAndUpdateCurrentRows()
        SendProposal()

    End Sub
    Private Sub btnDeleteProposal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDeleteProposal.ItemClick

        ' Deleting raises RowDeleted, which saves the deletion through UpdateProposals.
        dgvProposals.DeleteSelectedRows()

    End Sub

#End Region

End Class
