Imports System.Runtime.Serialization
Imports DevExpress.Data.Mask.ConstraintsExpressionCreator
Imports DevExpress.XtraDashboard.Service
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports MySqlConnector
Imports CaltaBex
Public Class frmPrjSubmittals
    Public PrjMaId As String
    Public prjDesc As String
    ''' <summary>
    ''' Set to "Project" or "Operations" before Load. Any other value matches neither case in
    ''' LoadPrjSubmittals, so the unfiltered select stays in place.
    ''' </summary>
    Public formType As String = "Project"
    Public prjDirectory As String
    Public DS_Subm As New DataSet
    Public DT_Subm As New DataTable
    Public TA_Subm As New MySqlDataAdapter
    Public rilSubmittals As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Public curStatusId As String = "10"
    ''' <summary>
    ''' This one parameter object stays attached to the select command for the form's life.
    ''' NavLinkClick only changes its Value and refills.
    ''' </summary>
    Public parStatus As New MySqlParameter
    Dim sql As String

    Private Sub LoadPrjSubmittals()
        SetupPrjSubmittalStatus()
        SetupPrjDropDown()

        'GET ALL Submittals from Submittal table
        sql = "Select * FROM subma"
        ' The select text is replaced below, so later refills always use the filtered query, not
        ' this one.
        LoadData(DS_Subm, DT_Subm, TA_Subm, sql, "subma", False)

        'Check Which Drop Down has been Selected
        Select Case formType
            Case "Project"
                ' LIKE lets a status value such as "%" match every status, while a plain id like
                ' "10" matches exactly.
                sql = "SELECT * FROM subma WHERE SubStId LIKE @StatusId AND PrjMaId = @PrjMaId"
                ' SUB ALL PROJECTS to DataTable with Default Values 
                With DT_Subm
                    ' New grid rows inherit the form's project, so they stay inside this project's
                    ' filter.
                    .Columns("PrjMaId").DefaultValue = PrjMaId
                End With
            Case "Operations"
                sql = "SELECT * FROM subma WHERE SubStId LIKE @StatusId"
                ' "%" matches every project. RunSubmReport and btnNewSubmittal overwrite it with a
                ' real project id.
                PrjMaId = "%"
                Dim sqlPrj As String = "SELECT PrjMaId, PrjMaDe, CONCAT(PrjMaId, ' ' , PrjMaDe) AS PrjMaIdDe, PrjStPhId FROM prjma"
                'Setup Prj RIL
                With colPrjMaId_Subm
                    .ColumnEdit = rilPrj
                    .Visible = True
                    .VisibleIndex = 0
                End With
                With dgvPrjSubmittals.OptionsBehavior
                    ' With no single project to default to, rows are added here only through
                    ' btnNewSubmittal, which asks for a project first.
                    .AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
                End With
                dgvPrjSubmittals.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None
                btnSubLog.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End Select

        'Setup Status Parameter 
        With parStatus
            .Direction = ParameterDirection.Input
            .ParameterName = "@StatusId"
            .MySqlDbType = MySqlDbType.VarString
            .Value = curStatusId
        End With


        'Setup New Submittal Select Command Call
        'Add Parameter
        '   Parameter Option 1: On Nav Bar Click
        '   Parameter Option 2: On Form Load 
        '       Default 10 
        With TA_Subm.SelectCommand
            .CommandText = sql
            .Parameters.Add(parStatus)
            ' The project value is fixed here, so changing PrjMaId later does not change which
            ' rows a refill returns.
            If formType = "Project" Then .Parameters.AddWithValue("@PrjMaId", PrjMaId)
        End With
        'Fill dt with select command's parameter field
        FillDatatable(DT_Subm, TA_Subm, False)
        'Default values for new submittals
        With DT_Subm
            ' These defaults apply to every row added afterwards, including rows added in
            ' btnNewSubmittal.
            .Columns("SubMaDaSch").DefaultValue = DateTimeMySqlFormat(Now)
            .Columns("SubStId").DefaultValue = "10"
            .Columns("SubMaBy").DefaultValue = curUser
        End With
        DefALVARIAValues(DT_Subm)


        ' The lookup reads DT_Subm itself, so "Resubmittal for" only offers submittals loaded
        ' under the current status filter.
        With rilSubmittals
            .DataSource = DT_Subm
            .ValueMember = "SubMaId"
            .DisplayMember = "SubMaDe"
            DefaultRepGridItemLookup(rilSubmittals, False)
            With .View
                .Columns("SubMaDe").Visible = True
                .Columns("SubMaNu").Visible = True
            End With
        End With
        colSubMaRs.ColumnEdit = rilSubmittals

        'LOAD GRID CONTROL
        With grcPrjSubmittals
            .DataSource = DT_Subm
        End With

        ' LOAD GRID VIEW
        With dgvPrjSubmittals
            ' Both edits and deletions save the whole table through UpdatePrjSubmittals.
            AddHandler .RowUpdated, AddressOf UpdatePrjSubmittals
            AddHandler .RowDeleted, AddressOf UpdatePrjSubmittals
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            AddHandler .InitNewRow, AddressOf dgvPrjSubmittals_InitNewRow
        End With
        colSubStId.ColumnEdit = rilSubmSt
        colSubMaBy.ColumnEdit = rilAddFnLnCo
        colAlvariaCrBy_Subm.ColumnEdit = rilEmployees
        colAlvariaMoBy_Subm.ColumnEdit = rilEmployees
        colSubMaReqBy.ColumnEdit = rilAddFnLnCo
        colSubMaVe.ColumnEdit = rilAddFnLnCo
        colSubMaTo.ColumnEdit = rilAddFnLnCo
        colSubMaAppBy.ColumnEdit = rilAddFnLnCo
    End Sub
    Private Sub NavLinkClick()
        'Chg parameter value
        curStatusId = nbcStatus.SelectedLink.Item.Tag
        parStatus.Value = curStatusId
        'Clear Subma
        DT_Subm.Clear()
        'Refill Subma 
        FillDatatable(DT_Subm, TA_Subm, False)
    End Sub
    Private Sub UpdatePrjSubmittals()
        UpdateDatatable(DT_Subm, TA_Subm, "")
    End Sub
    Private Sub xucSubmittals_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadPrjSubmittals()
        SetupNavBar(nbcStatus, DT_SubmSt, "EntityItemId", "EntityItemDesc", curStatusId)
        ' The click handler is attached only after the nav bar is built and the first fill is
        ' done.
        AddHandler nbcStatus.LinkClicked, AddressOf NavLinkClick
    End Sub
    Private Sub dgvPrjSubmittals_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvPrjSubmittals.InitNewRow
        'Set SubMaId with New Unique Value and Default Project to CurPrjId
        Dim maxSubmId As Integer = GetMaxValue("subma", "SubMaId", 10000)
        Dim dr As DataRow
        dr = dgvPrjSubmittals.GetDataRow(e.RowHandle)
        dr("SubMaId") = maxSubmId
        dr("SubMaNu") = GetMaxValueforGroup("subma", "SubMaNu", "PrjMaId", PrjMaId, 1, 1)

    End Sub
    Private Sub btnPrjSubmPreview_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPreview.ItemClick
        Dim dr_subma As DataRow
        dr_subma = dgvPrjSubmittals.GetFocusedDataRow
        If IsNothing(dr_subma) Then
            XtraMessageBox.Show("Please select a submittal and try again.")
        Else
            RunSubmReport(10, dr_subma)
        End If

    End Sub
    Private Sub btnPrjSubmSend_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSend.ItemClick
        Dim dr_subma As DataRow
        dr_subma = dgvPrjSubmittals.GetFocusedDataRow
        If IsNothing(dr_subma) Then
            XtraMessageBox.Show("Please select a submittal and try again.")
        Else
            'Check if submittal is recipient, if not exit
            If IsDBNull(dr_subma("SubMaTo")) Then
                XtraMessageBox.Show("No Recipient is Selected for this Submittal.", "Preview Submittal Cover Sheet", MessageBoxButtons.OK)
            Else
                RunSubmReport(20, dr_subma)
            End If
        End If

    End Sub
    Private Sub btnPrjSubmRptLog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSubLog.ItemClick
        Dim Rpt = New rptSubLog
        Rpt.prjNu = PrjMaId
        PreviewReport(Rpt)
    End Sub
    Public Sub RunSubmReport(action As Integer, dr_subma As DataRow)
        ' This overwrites the form-level PrjMaId with the row's project. The folder, description,
        ' header, file name and log use it from here on.
        PrjMaId = dr_subma("PrjMaId")
        prjDirectory = GetPrjDirectory(GetProjectDataRow(PrjMaId))
        prjDesc = GetPrjDesc(PrjMaId)
        'Check if recipient is selected, if not exit
        If IsDBNull(dr_subma("SubMaTo")) Then
            XtraMessageBox.Show("No Recipient is Selected for this Submittal.", "Preview Submittal Cover Sheet", MessageBoxButtons.OK)
            Exit Sub
        End If
        'Chck to see if Description is enter, if not exit
        If IsDBNull(dr_subma("SubMaDe")) Then
            XtraMessageBox.Show("No Description is entered for this Submittal.", "Preview Submittal Cover Sheet", MessageBoxButtons.OK)
            Exit Sub
        End If
        'Submittal Report Values 
        Dim dirSubma As String
        Dim SubMaNu As String
        Dim fileSubmaNu As String
        Dim curSubma As Integer
        With dr_subma
            'SubMA Number issue fix
            SubMaNu = ""
            If IsDBNull(dr_subma("SubMaNu")) Then
            Else
                SubMaNu = dr_subma("SubMaNu").ToString
            End If
            ' Dots become underscores so the number adds no extra dot to the file name.
            fileSubmaNu = Format(SubMaNu, "###.00")
            fileSubmaNu = Replace(fileSubmaNu, ".", "_")
            curSubma = .Item("SubMaId")
        End With
        'Setup Report and DT/DA 
        Dim RptSubm As New rptSubMa
        'Fill DT using DA connection and query
        Dim DTSubmRpt As New DataTable
        Dim DANSubmRpt As New MySqlDataAdapter
        Dim sql As String = "SELECT * FROM v_submarpt WHERE SubMaId=" & curSubma
        LoadDataSimple(DTSubmRpt, DANSubmRpt, sql, "submarpt")
        'Assign RptSubma Datasource to DTSubmRpt
        RptSubm.DataSource = DTSubmRpt
        RptSubm.rppSubmittalId.Value = curSubma
        'Get Contact Name via DT
        ' (Works for hard contact report criteria)
        Dim drSubmCn As DataRow
        ' Find needs a primary key on dtAddCoCnInfo. It returns Nothing for an unknown contact,
        ' which leaves the greeting name empty.
        drSubmCn = dtAddCoCnInfo.Rows.Find(dr_subma("SubMaTo"))
        Dim SubmVendor As String
        If IsNothing(drSubmCn) Then
            SubmVendor = ""
        Else
            SubmVendor = drSubmCn("AddCnFnLn")
        End If

        dirSubma = Me.prjDirectory & defFolderSubm & "\"
        Dim filesubma As String = PrjMaId & "_" & fileSubmaNu & "_" & dr_subma("SubMaDe") & ".pdf"
        ' Example: project 2301, number part 1_50 and description "Door Hardware" give
        ' 2301_1_50_Door_Hardware.pdf.
        filesubma = filesubma.Replace(" ", "_")
        filesubma = frmProposals.CleanFilePart(filesubma)

        'Set Report Logo, Project Logo and Project Info (Labels and Values)
        'Project Number are now assigned in the report designer (via definition)
        'Project's Name and Plan Number are now assigned via report
        RptSubm.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
        RptSubm.rptPrjHdr.ReportSource = PrjHdrReport(PrjMaId)

        'Set Report Criteria (Labels and Values) that are now pulled from the record
        ' That are not defined vai report view
        Dim curPrjDesc As String = Me.prjDesc

        'Purpose: Insert PrjMaNu (if not null ,else )
        'Value Flow:SubMaNu = 1*, or nothing .toString, SubMaNumberDesc = SubMaNu & SubMaNumber
        'PS: The value of SubMaNu can be nothing, if that is the case don't format or validate the number, just use the description
        Dim SubMaNumberDesc As String = ""
        If IsDBNull(dr_subma("SubMaNu")) Then
            'SubMANu is null
        Else
            SubMaNumberDesc = dr_subma("SubMaNu")
        End If

        'PS: The value of SubMaNu can be nothing, if that is the case don't format or validate the number, just use the description
        Dim SubMaNumber As String = dr_subma("SubMaDe")
        If IsDBNull(dr_subma("SubMaVe")) Then
            Dim message = XtraMessageBox.Show("No Vender has been selected, do you want to continue?", "Submittal Preview", MessageBoxButtons.YesNo)
            If message = DialogResult.No Then
                Exit Sub
            End If
        Else
            Try
                ' If the vendor is not in dtAddCoCnInfo, indexing Nothing throws here and the
                ' label keeps its designer text.
                RptSubm.lblDtlSubmVendor.Text = dtAddCoCnInfo.Rows.Find(dr_subma("SubMaVe"))("AddCoNm")
            Catch ex As Exception

            End Try
        End If
        'Assign Project Information to PrjNu and Prj Name in Report Heeader

        'File Export Options
        RptSubm.ExportOptions.PrintPreview.DefaultDirectory = dirSubma
        ' These only seed the export dialog opened from the preview window.
        RptSubm.ExportOptions.PrintPreview.DefaultFileName = filesubma

        'Preview or Save Report
        'Can do 10: preview, 20: save, 30: preview and save 
        Select Case action
            Case 10 'preview
                PreviewReport(RptSubm)
            Case 20 'save
                ' The exported file is then queued as an attachment by directory and file name.
                RptSubm.ExportToPdf(dirSubma & filesubma, Nothing)
                Dim _EmailApp As New System.Net.Mail.MailMessage
                'Send Email 
                dtEmailAttList.Rows.Add(dirSubma, filesubma)
                Dim emailRequest As String = "Send Submittal"
                ' Example: number 3, description "Door Hardware" and project "Main St Office" give
                ' "Submittal 3 Door Hardware for: Main St Office".
                Dim subject = "Submittal " & SubMaNumberDesc & " " & SubMaNumber & " for: " & curPrjDesc
                Dim body = SubmVendor & "," & Environment.NewLine & Environment.NewLine &
                 "Attached is Submittal " & SubMaNumberDesc & " " & SubMaNumber & " for: " & curPrjDesc & Environment.NewLine & Environment.NewLine &
                 "Thanks," & Environment.NewLine & Environment.NewLine & curUserFullName & Environment.NewLine & curCompanyName & Environment.NewLine &
                 curCompanyAddress & Environment.NewLine & curUserEmail & Environment.NewLine & curUserPhone
                Dim CnNu As Integer
                If IsDBNull(dr_subma("SubMaTo")) Then
                    XtraMessageBox.Show("No Contact Assigned, you will have to add in Email Client")
                Else
                    CnNu = dr_subma("SubMaTo")
                End If
                AddEmailAddresses(CnNu)
                Select Case emailApplication
                    Case 1
                        SendOutlookEmail(subject, body)
                        ' *** Check for BlANK : Date Sent, subMaDaSen
                        If IsDBNull(dr_subma("SubMaDaSen")) Then
                            dr_subma("SubMaDaSen") = Now()
                            UpdatePrjSubmittals()
                        End If
                    Case 2
                    Case 3
                End Select

            Case 30 ' preview and save
        End Select
    End Sub
    Private Sub btnUploadFile_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpload.ItemClick
        Dim drSubma As DataRow
        drSubma = dgvPrjSubmittals.GetFocusedDataRow
        If IsNothing(drSubma) Then
            XtraMessageBox.Show("Please select a submittal and try again.")
            Exit Sub
        End If
        Dim stImagePath As String = ""
        Dim stShortName As String = ""
        Dim sdefext As String = ".pdf"
        Dim openFileDialog1 As New OpenFileDialog
        With openFileDialog1
            ' DefaultExt is appended only when the typed name has no extension. The dialog has no
            ' filter, so any file type can be chosen.
            .DefaultExt = sdefext
        End With

        If openFileDialog1.ShowDialog = DialogResult.OK Then
            stShortName = openFileDialog1.SafeFileName
            stImagePath = openFileDialog1.FileName
            ' The column stores whatever UploadImage returns, and the row is saved at once.
            drSubma("SubMaFile") = UploadImage(stImagePath)
            UpdatePrjSubmittals()
        End If
    End Sub
    Private Sub btnNewSubmittal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewSubmittal.ItemClick
        Select Case formType
            Case "Project"
            Case "Operations"
                Dim frmUser As New frmPrjUser
                bidcrm.FillPrjMa("1", "%")
                frmUser.diaPrjSelect = True
                frmUser.ShowDialog()
                If frmUser.DialogResult = DialogResult.Cancel Then
                    Exit Sub
                End If

                Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = frmUser.dgvProjects
                If ValidateGridRow(dgv, "Select Valid Project", True) Then
                    Dim dr_prj As DataRow
                    dr_prj = dgv.GetFocusedDataRow()
                    PrjMaId = dr_prj("PrjMaId")
                    If PrjMaId = 0 Then
                        XtraMessageBox.Show("Please Select a Valid Project and try again.", "New Submittal")
                        Exit Sub
                    End If
                Else
                    Exit Sub
                End If
        End Select

        Dim newsubmittal As String = XtraInputBox.Show("New Submittal", "New Submittal", "")
        If newsubmittal = "" Then
            XtraMessageBox.Show("Please enter a Submittal Description and try again.", "New Submittal")
        Else
            Dim tblName As String
            Dim tblColName As String
            Dim newKeyValue As Integer
            Dim drSubma As DataRow
            With DT_Subm
                tblName = .TableName
                tblColName = colSubMaId.FieldName
                newKeyValue = GetMaxValue(tblName, tblColName, 10000)
                ' Rows added straight to the table do not raise InitNewRow, so SubMaNu stays empty
                ' here while the column defaults still apply.
                drSubma = .NewRow()
                drSubma(tblColName) = newKeyValue
                drSubma("PrjMaId") = PrjMaId
                drSubma("SubMaDe") = newsubmittal
                .Rows.Add(drSubma)
            End With
            UpdatePrjSubmittals()
        End If
    End Sub

    Private Sub btnAddNewContact_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddNewContact.ItemClick
        AddNewContact()
    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        ' Each removed row raises RowDeleted, which saves the deletion with no confirmation.
        dgvPrjSubmittals.DeleteSelectedRows()
    End Sub

    Private Sub dgvPrjSubmittals_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvPrjSubmittals.PopupMenuShowing
        ' Column headers keep the grid's own menu; every other area shows popSubmittals at the
        ' cursor.
        If e.MenuType = GridMenuType.Column Then
        Else
            popSubmittals.ShowPopup(Control.MousePosition)
        End If
    End Sub

    Private Sub dgvPrjSubmittals_CustomDrawEmptyForeground(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomDrawEventArgs) Handles dgvPrjSubmittals.CustomDrawEmptyForeground

    End Sub
End Class
