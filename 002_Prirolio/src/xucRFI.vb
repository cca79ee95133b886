' A user control that shows RFI rows from the rfimaster table in a DevExpress grid, filtered by a
' status chosen in a nav bar and, in "Project" mode, by one project id. Load builds the adapter
' query around a shared status parameter, fills DT_Rfi and wires grid row commits and deletes to
' UpdateRfi, so edits are saved at once. Toolbar buttons first commit any pending grid edit, then
' act on the focused row: edit its text in a dialog, preview the RFI report, or export it to PDF
' in the project's RFI folder and build an email for it. Two memo edits mirror the focused row's
' description and response and write back into the row when validated.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex

Public Class xucRFI
    '-----------------------------------------------------------------------------------------------
    '----------------------- This User Control is Used for RFIs ------------------------------------
    '-----------------------------------------------------------------------------------------------
    Public PrjMaId As Integer
    Public prjDesc As String
    Public prjDirectory As String
    ''' <summary>
    ''' Set on each report run to the project directory plus defFolderRfi and a trailing backslash;
    ''' it is used both for the PDF export path and the preview's default directory.
    ''' </summary>
    Private PrjDirectoryRFI As String
    ''' <summary>
    ''' Grid data source; DT_Rfi is filled and saved through TA_Rfi.
    ''' </summary>
    Public DS_PrjRfi As New DataSet
    Public DT_Rfi As New DataTable
    Public TA_Rfi As New MySqlDataAdapter
    ''' <summary>
    ''' Status id matched with LIKE in the select query; it is also copied into the RfimaStId column
    ''' default, but only once, at load.
    ''' </summary>
    Public curStatusId As String = "1"
    Public formType As String = "Project" 'Used to determin if user control placed in a Project module or Oper module
    ''' <summary>
    ''' The same parameter object is attached to the select command, so changing its Value and
    ''' refilling changes the filter without rebuilding the query.
    ''' </summary>
    Public parStatus As New MySqlParameter

    Public Sub New()
        InitializeComponent()
        ' Load is wired here rather than with Handles.
        AddHandler Me.Load, AddressOf xucRFI_Load
    End Sub

    ''' <summary>
    ''' Takes the clicked link's Tag as the new status id, puts it in the shared parameter, then
    ''' clears and refills DT_Rfi so only rows of that status remain.
    ''' </summary>
    Private Sub NavLinkClick()
        curStatusId = nbcStatus.SelectedLink.Item.Tag
        parStatus.Value = curStatusId
        DT_Rfi.Clear()
        FillDatatable(DT_Rfi, TA_Rfi, False)
    End Sub
    ''' <summary>
    ''' Runs for rows added through the grid: RfimaId comes from GetMaxValue over rfimaster, and
    ''' RfimaNu from GetMaxValueforGroup with PrjMaId as the grouping field and this control's
    ''' PrjMaId as its value.
    ''' </summary>
    Private Sub dgvPrjRfi_InitNewRow(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvPrjRfi.InitNewRow
        Dim newId As Integer
        Dim drRfi As DataRow

        'set he default values
        newId = GetMaxValue("rfimaster", "RfimaId", 10000)

        drRfi = dgvPrjRfi.GetDataRow(e.RowHandle)
        drRfi("RfimaId") = newId
        drRfi("RfimaNu") = GetMaxValueforGroup("rfimaster", "RfimaNu", "PrjMaId", PrjMaId, 1, 1)
    End Sub
    ''' <summary>
    ''' Saves every pending change in DT_Rfi through TA_Rfi and then refreshes the memo edits from
    ''' the focused row.
    ''' </summary>
    Public Sub UpdateRfi()
        UpdateDatatable(DT_Rfi, TA_Rfi, "")
        FillMemoEdits()
    End Sub
    Private Sub btnPrjRfiEdit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrjRfiEdit.ItemClick
        Dim drRfi As DataRow

        '========================================================================================
        'Opens form to allow user edit RFI - the Description and Response.

        dgvPrjRfi.PostEditor()
        dgvPrjRfi.CloseEditor()
        dgvPrjRfi.UpdateCurrentRow()
        drRfi = dgvPrjRfi.GetFocusedDataRow()

        If IsNothing(drRfi) Then
            XtraMessageBox.Show("Please select a record and try again.")
            Exit Sub
        End If

        ' The dialog receives a reference to this control and to the row itself; null description
        ' or response columns are shown as empty text.
        Dim diaRfiDescResponse As New diaRfiDescResponse
        With diaRfiDescResponse
            .prjRfi = Me
            .dr_rfi = drRfi
            .medRfiDesc.Text = If(IsDBNull(drRfi("RfimaDe")), "", drRfi("RfimaDe").ToString())
            If IsDBNull(drRfi("RfimaResponse")) Then
                .medRfiResponse.Text = ""
            Else
                .medRfiResponse.Text = drRfi("RfimaResponse")
            End If
            .ShowDialog()
        End With

        ' Refreshes the memos after the dialog closes, since the dialog was handed the row and
        ' this control and may have changed the row.
        FillMemoEdits()
    End Sub
    Private Sub btnPrjRfiSend_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrjRfiSend.ItemClick
        Dim drRfi As DataRow

        dgvPrjRfi.PostEditor()
        dgvPrjRfi.CloseEditor()
        dgvPrjRfi.UpdateCurrentRow()
        drRfi = dgvPrjRfi.GetFocusedDataRow()

        If IsNothing(drRfi) Then
            XtraMessageBox.Show("Please select a record and try again.")
            Exit Sub
        End If

        ' DevAction.EDIT makes RunRFIReport export the PDF and prepare the email instead of
        ' previewing.
        RunRFIReport(DevAction.EDIT, drRfi)
    End Sub

    ''' <summary>
    ''' Fills rptMangRfi from the RFI row, then PREVIEW shows it, EDIT exports a PDF and prepares an
    ''' email, and DESIGN does nothing. Both RfimaSentTo and RfimaSentBy must be found in
    ''' dtAddCoCnInfo; if either is missing the user is told and nothing is produced.
    ''' </summary>
    Private Sub RunRFIReport(action As Integer, drRfi As DataRow)
        Dim prjId As Integer
        Dim rptMangRfi As New rptMangRfi
        Dim drCoCn As DataRow
        Dim prjDesc As String
        Dim prjHdr As String
        Dim fileName As String
        Dim rptDocDesc As String
        Dim sentDate As String
        Dim rfiNu As String
        Dim rfiSubject As String
        Dim rfiRef As String
        Dim rfiDesc As String
        Dim rptFtr As rptPrjStdFtr
        Dim sigBoxFrmCn As String
        Dim sigBoxToCo As String

        prjId = drRfi("PrjMaId")

        If IsDBNull(drRfi("RfimaSentTo")) Then
            XtraMessageBox.Show("Please select a Sent To Recipient and try again.")
            Exit Sub
        End If
        ' Rows.Find searches dtAddCoCnInfo by its primary key and returns Nothing when the id is
        ' not there, which is treated like an empty recipient.
        drCoCn = dtAddCoCnInfo.Rows.Find(drRfi("RfimaSentTo"))
        If drCoCn Is Nothing Then
            XtraMessageBox.Show("Please select a Sent To Recipient and try again.")
            Exit Sub
        End If

        prjDesc = GetPrjDesc(prjId, True)
        prjHdr = prjId & " " & prjDesc
        ' Example: project 250, RfimaNu 3, subject "Door spec" gives "250_3_3_Door spec.pdf", then
        ' "250_3_3_Door_spec.pdf" after the replace; the RFI number appears twice as written.
        fileName = prjId & "_" & drRfi("RfimaNu") & "_" & drRfi("RfimaNu") & "_" & drRfi("RfimaSj") & ".pdf"
        ' Spaces and characters that file names do not allow are replaced with underscores.
        fileName = fileName.Replace(" ", "_")
        fileName = frmProposals.CleanFilePart(fileName)

        '#### Bring in System and Project Header Packet
        rptMangRfi.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
        rptMangRfi.rptPrjHdr.ReportSource = PrjHdrReport(prjId)
        ' The same text heads the report and is reused in the footer.
        rptDocDesc = "RFI " & drRfi("RfimaNu") & " for " & prjHdr
        rptMangRfi.lblRfiHdr.Text = rptDocDesc

        ' The sent date is formatted as month-day-year, e.g. 04-07-2023.
        sentDate = Format(drRfi("RfimaSentDa"), "MM-dd-yyyy")
        rfiNu = ValidateText(drRfi("RfimaNu"))
        rfiSubject = ValidateText(drRfi("RfimaSj"))
        rfiRef = ValidateText(drRfi("RfimaRef"))
        rptFtr = New rptPrjStdFtr
        rptFtr.lblFtrDocDesc.Text = rptDocDesc
        rptMangRfi.rptPrjStdFtr.ReportSource = rptFtr
        rfiDesc = ValidateText(drRfi("RfimaDe"))

        'Foot of RFI
        rptMangRfi.lblRfiDate.Text = sentDate
        rptMangRfi.lblRfiNu.Text = rfiNu
        rptMangRfi.lblRfiSubject.Text = rfiSubject
        rptMangRfi.lblRfiRef.Text = rfiRef
        rptMangRfi.lblRfiDesc.Text = rfiDesc

        Dim drFrmCn As DataRow = Nothing
        ' A null RfimaSentBy leaves drFrmCn as Nothing, so it falls into the same message and exit
        ' as an unknown contact; this check comes after the report has been partly filled, and
        ' that work is discarded.
        If Not IsDBNull(drRfi("RfimaSentBy")) Then drFrmCn = dtAddCoCnInfo.Rows.Find(drRfi("RfimaSentBy"))
        If drFrmCn Is Nothing Then
            XtraMessageBox.Show("Please select a Sent By contact and try again.")
            Exit Sub
        End If
        sigBoxFrmCn = drFrmCn("AddCnFnLn")
        rptMangRfi.lblSigBoxFromCn.Text = sigBoxFrmCn
        rptMangRfi.lblSigBoxFromCo.Text = drFrmCn("AddCoNm")

        'Provide Recipient address information
        Dim lblSubToCo As String
        Dim lblSubToCnEm As String

        ' Each recipient field is looked up again by drCoCn's AddCoCnId; the contact name fills
        ' both the addressee and the signature box.
        lblSubToCo = dtAddCoCnInfo.Rows.Find(drCoCn("AddCoCnId"))("AddCnFnLn")
        lblSubToCnEm = ""
        sigBoxToCo = dtAddCoCnInfo.Rows.Find(drCoCn("AddCoCnId"))("AddCoNm")
        rptMangRfi.lblSubToCo.Text = sigBoxToCo
        rptMangRfi.lblSubToCn.Text = lblSubToCo
        rptMangRfi.lblSigBoxToCn.Text = lblSubToCo
        ' A null AddCnEm leaves the email label blank instead of failing the report.
        If IsDBNull(dtAddCoCnInfo.Rows.Find(drCoCn("AddCoCnId"))("AddCnEm")) Then
            'no email fill in address
        Else
            lblSubToCnEm = dtAddCoCnInfo.Rows.Find(drCoCn("AddCoCnId"))("AddCnEm")
        End If
        rptMangRfi.lblSubToCnEm.Text = lblSubToCnEm

        rptMangRfi.lblSigBoxToCo.Text = sigBoxToCo
        '================================================================================================================
        'Add Watermark if requested
        Try
            If watermark Then
                rptMangRfi.Watermark.Image = imgWatermark
                rptMangRfi.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                rptMangRfi.Watermark.ImageTransparency = watermarkTrans
            End If
        Catch ex As Exception

        End Try

        '================================================================================================================
        PrjDirectoryRFI = GetPrjDirectory(GetProjectDataRow(prjId)) & defFolderRfi & "\"
        ' Preview exports default to the project's RFI folder and the cleaned file name.
        rptMangRfi.ExportOptions.PrintPreview.DefaultDirectory = PrjDirectoryRFI
        rptMangRfi.ExportOptions.PrintPreview.DefaultFileName = fileName

        Select Case action
            Case DevAction.PREVIEW
                PreviewReport(rptMangRfi)
            Case DevAction.EDIT
                ' Writes the PDF directly to the RFI folder, replacing the preview path with a
                ' file on disk.
                rptMangRfi.ExportToPdf(PrjDirectoryRFI & fileName)

                'Generate and send email with pdf attachement of RFI
                Dim emailOutlook As New System.Net.Mail.MailMessage
                Dim sentToId As Integer

                ' Adds the PDF's folder and file name to the shared attachment list that the email
                ' routine reads.
                dtEmailAttList.Rows.Add(PrjDirectoryRFI, fileName)
                Dim email_subject As String = "Send RFI"
                Dim email_body As String
                email_subject = "RFI " & rfiNu & " for: " & prjHdr
                email_body = lblSubToCo & "," & System.Environment.NewLine & System.Environment.NewLine &
                    "Attached is RFI " & rfiNu & " " & rfiSubject & " for: " & prjHdr & System.Environment.NewLine & System.Environment.NewLine &
                    "Thanks," & System.Environment.NewLine & System.Environment.NewLine &
                    curUserFullName & System.Environment.NewLine &
                    curCompanyName & System.Environment.NewLine &
                    curCompanyAddress & System.Environment.NewLine &
                    curUserEmail & System.Environment.NewLine &
                    curUserPhone

                ' sentToId stays 0 when RfimaSentTo is null, and that 0 is what AddEmailAddresses
                ' receives.
                If IsDBNull(drRfi("RfimaSentTo")) Then
                    XtraMessageBox.Show("No Contact Assigned, you will have to add in Email Client")
                Else
                    sentToId = drRfi("RfimaSentTo")
                End If

                AddEmailAddresses(sentToId)

                ' Only the Outlook case calls a send routine, with the subject and body built
                ' above.
                Select Case emailApplication
                    Case EmailApp.OUTLOOK
                        SendOutlookEmail(email_subject, email_body)
                    Case EmailApp.GMAIL
                    Case EmailApp.THUNDERBIRD
                End Select

            Case DevAction.DESIGN
        End Select
    End Sub
    Private Sub btnPrjRFiPreview_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrjRFiPreview.ItemClick
        Dim drRfi As DataRow

        dgvPrjRfi.PostEditor()
        dgvPrjRfi.CloseEditor()
        dgvPrjRfi.UpdateCurrentRow()
        drRfi = dgvPrjRfi.GetFocusedDataRow()

        If IsNothing(drRfi) Then
            XtraMessageBox.Show("Please select a record and try again.")
            Exit Sub
        End If

        RunRFIReport(DevAction.PREVIEW, drRfi)
    End Sub
    ''' <summary>
    ''' Keeps the memo edits in step with whichever row the grid focuses.
    ''' </summary>
    Private Sub dgvPrjRfi_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles dgvPrjRfi.FocusedRowChanged
        FillMemoEdits()
    End Sub
    Private Sub FillMemoEdits()
        ' DBNull cells are shown as empty text because a memo cannot hold DBNull.
        If IsDBNull(dgvPrjRfi.GetFocusedRowCellValue(colRfimaDe)) Then
            memRfiDesc.Text = ""
        Else
            memRfiDesc.Text = dgvPrjRfi.GetFocusedRowCellValue(colRfimaDe)
        End If
        If IsDBNull(dgvPrjRfi.GetFocusedRowCellValue(colRfimaResponse)) Then
            memRfiResponse.Text = ""
        Else
            memRfiResponse.Text = dgvPrjRfi.GetFocusedRowCellValue(colRfimaResponse)
        End If

    End Sub
    ''' <summary>
    ''' Writes the memo text back into the focused row; the change is held in DT_Rfi and saved the
    ''' next time UpdateRfi runs.
    ''' </summary>
    Private Sub memRfiDesc_Validated(sender As Object, e As EventArgs) Handles memRfiDesc.Validated
        Dim drRfi As DataRow

        drRfi = dgvPrjRfi.GetFocusedDataRow()
        If drRfi Is Nothing Then Exit Sub
        drRfi(colRfimaDe.FieldName) = memRfiDesc.Text
    End Sub
    Private Sub memRfiResponse_Validated(sender As Object, e As EventArgs) Handles memRfiResponse.Validated
        Dim drRfi As DataRow

        drRfi = dgvPrjRfi.GetFocusedDataRow()
        If drRfi Is Nothing Then Exit Sub
        drRfi(colRfimaResponse.FieldName) = memRfiResponse.Text
    End Sub

#Region "====================  Add New Contact  ===================="
    ''' <summary>
    ''' Commits the pending grid edit before AddNewContact opens.
    ''' </summary>
    Private Sub btnAddNewContact_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddNewContact.ItemClick
        dgvPrjRfi.PostEditor()
        dgvPrjRfi.CloseEditor()
        dgvPrjRfi.UpdateCurrentRow()
        AddNewContact()
    End Sub
#End Region
    '================================================================
    '====================  Add New RFI  ===================
    Private Sub btnNewRFI_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNewRFI.ItemClick
        ' Adds an RFI without the grid: it asks for a project (Operations mode only), a subject
        ' and a description, then creates the row and saves it at once.
        Dim rfiSubject As String
        Dim rfiDesc As String
        Dim tblName As String
        Dim fldName As String
        Dim newRfimaId As Integer 'value for where we are now
        Dim drRfi As DataRow
        Dim dr As DataRow

        dgvPrjRfi.PostEditor()
        dgvPrjRfi.CloseEditor()
        dgvPrjRfi.UpdateCurrentRow()

        ' "Project" keeps the current PrjMaId; "Operations" opens frmPrjUser in project-select
        ' mode and takes PrjMaId from its focused row.
        Select Case formType
            Case "Project"
            Case "Operations"

                Dim frmPrjUser As New frmPrjUser
                FillPrjMa("1", "%")
                frmPrjUser.diaPrjSelect = True
                frmPrjUser.ShowDialog()
                If frmPrjUser.DialogResult = DialogResult.Cancel Then
                    Exit Sub
                End If
                Dim dgv As GridView = frmPrjUser.dgvProjects

                ' A failed row check sets PrjMaId to 0, which the next test turns into a message
                ' and an exit.
                If ValidateGridRow(dgv, "Select Valid Project", True) Then
                    dr = dgv.GetFocusedDataRow
                    PrjMaId = dr("PrjMaId")
                Else
                    PrjMaId = 0
                End If
                If PrjMaId = 0 Then
                    XtraMessageBox.Show("Please Select a Valid Project and try again.", "New RFI")
                    Exit Sub
                End If
        End Select

        rfiSubject = XtraInputBox.Show("New RFI Subject", "New RFI", "")
        ' An empty subject or description stops the add before any row is created.
        If rfiSubject = "" Then
            XtraMessageBox.Show("Please enter a RFI Subject and try again.", "New RFI")
            Exit Sub
        End If

        rfiDesc = XtraInputBox.Show("New RFI Description", "New RFI", "")
        If rfiDesc = "" Then
            XtraMessageBox.Show("Please enter a RFI Description and try again.", "New RFI")
            Exit Sub
        End If

        tblName = DT_Rfi.TableName
        fldName = colRfimaId.FieldName
        ' The id comes from GetMaxValue over DT_Rfi's table name, the same source InitNewRow uses.
        newRfimaId = GetMaxValue(tblName, fldName, 10000)

        '===================================================================
        'NEW SECTION
        drRfi = DT_Rfi.NewRow
        ' The row is built on DT_Rfi directly, so the grid's InitNewRow does not run and RfimaNu
        ' is not assigned here; column defaults such as RfimaStId still apply.
        drRfi(fldName) = newRfimaId
        ' Set explicitly because in "Operations" mode the PrjMaId column has no default.
        drRfi("PrjMaId") = PrjMaId
        '=============================================================
        'Populate Desc that is not in grid and required
        drRfi("RfimaDe") = rfiDesc
        drRfi("RfimaSj") = rfiSubject
        'Add List to datatable
        DT_Rfi.Rows.Add(drRfi)
        '=============================================================
        UpdateRfi()
    End Sub


    ''' <summary>
    ''' Loads the RFIs (rfimaster) of the status picked in the nav bar, only PrjMaId's in "Project"
    ''' mode, and shows the focused RFI's description and response. Grid edits and deletes are
    ''' saved at once.
    ''' </summary>
    Private Sub xucRFI_Load(sender As Object, e As EventArgs)
        ' Creates the shared status parameter with the initial status id.
        ParSetup(parStatus, "@StatusId", MySqlDbType.VarChar, curStatusId)
        ' LoadData gets the plain unfiltered query; the select text is replaced right after, so
        ' every later fill uses the filtered one.
        LoadData(DS_PrjRfi, DT_Rfi, TA_Rfi, "SELECT * FROM rfimaster", "rfimaster", False)
        ' Project mode gives "... WHERE RfimaStId LIKE @StatusId AND PrjMaId = @PrjMaId";
        ' Operations mode drops the project filter.
        TA_Rfi.SelectCommand.CommandText = "SELECT * FROM rfimaster WHERE RfimaStId LIKE @StatusId" & If(formType = "Project", " AND PrjMaId = @PrjMaId", "")
        TA_Rfi.SelectCommand.Parameters.Add(parStatus)
        If formType = "Project" Then
            ' PrjMaId is read here as a value, so it must be set before Load fires; later changes
            ' do not alter this filter.
            TA_Rfi.SelectCommand.Parameters.AddWithValue("@PrjMaId", PrjMaId)
            DT_Rfi.Columns("PrjMaId").DefaultValue = PrjMaId
        End If
        ' New rows take the status that is current at load time.
        DT_Rfi.Columns("RfimaStId").DefaultValue = curStatusId
        DefALVARIAValues(DT_Rfi)
        FillDatatable(DT_Rfi, TA_Rfi, False)
        grcPrjRfi.DataSource = DS_PrjRfi

        ' Fills the status lookup table DT_RfiSt, which feeds both the grid column editor and the
        ' nav bar links.
        SetupEntity(5, DT_RfiSt, TA_RfiSt, rilRfiSt, "")
        colRfimaStId.ColumnEdit = rilRfiSt
        ' Nav bar links are built from DT_RfiSt with EntityItemId and EntityItemDesc, and
        ' curStatusId marks the starting status; NavLinkClick later reads each link's Tag as the
        ' status id.
        SetupNavBar(nbcStatus, DT_RfiSt, "EntityItemId", "EntityItemDesc", curStatusId)
        AddHandler nbcStatus.LinkClicked, AddressOf NavLinkClick
        ' The lambdas ignore the event arguments; every committed or deleted grid row saves the
        ' whole table.
        AddHandler dgvPrjRfi.RowUpdated, Sub() UpdateRfi()
        AddHandler dgvPrjRfi.RowDeleted, Sub() UpdateRfi()
        FillMemoEdits()
    End Sub
End Class
