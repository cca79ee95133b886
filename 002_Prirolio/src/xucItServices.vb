' Shows, edits and reports the IT service accounts of one project in a DevExpress grid backed by
' the itacc table. The constructor stores the project number, and the Load handler uses it to fill
' a shared DataSet, DataTable and MySqlDataAdapter. The grid edits that DataTable, and each row
' update or delete is written back through the same adapter. Toolbar buttons act on the focused
' grid row or the whole project: they build account reports, email a user's account list, or open
' a stored website link.
Imports DevExpress.Data.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.ComponentModel
Imports System.Net.Mail
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.Data.Access
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports MySqlConnector
Imports CaltaBex

Public Class xucItServices
    ''' <summary>
    ''' Not assigned anywhere in this class, so it holds whatever the host set; the report footers
    ''' read the project description from it.
    ''' </summary>
    Public dr_PrjInfo As DataRow
    Public prjNu As Integer
    Public prjDesc As String
    Public prjDirectory As String

    ''' <summary>
    ''' The dataset, table and adapter filled on Load are reused by UpdateItServices, so they must
    ''' stay the same instances for saves to reach the database.
    ''' </summary>
    Public DS_ItServices As New DataSet
    Public DT_ItServices As New DataTable
    Public TA_ItServices As New MySqlDataAdapter

    ''' <summary>
    ''' ProjectId must be stored here because the Load handler filters the itacc query by prjNu.
    ''' </summary>
    Public Sub New(ProjectId As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        prjNu = ProjectId

    End Sub

    Private Sub xucItServices_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Fills DT_ItServices with the itacc rows whose PrjMaId is the current project, before the
        ' table is bound to the grid.
        LoadData(DS_ItServices, DT_ItServices, TA_ItServices, "SELECT * FROM itacc WHERE PrjMaId=" & prjNu, "itacc", True)
        DefaultValues()
        grcPrjITServices.DataSource = DT_ItServices
        With dgvPrjITServices
            ' Both handlers call UpdateItServices, which takes no arguments; Visual Basic's
            ' relaxed delegate conversion lets it handle these grid events.
            AddHandler .RowUpdated, AddressOf UpdateItServices
            AddHandler .RowDeleted, AddressOf UpdateItServices
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            AddHandler .InitNewRow, AddressOf dgvPrjITServices_InitNewRow

        End With
        ' Makes the user column pick from the shared employee lookup instead of typing a raw ID.
        colItAccUser.ColumnEdit = DropDowns.rilEmployees

    End Sub
    Private Sub UpdateItServices()
        UpdateDatatable(DT_ItServices, TA_ItServices, "")
    End Sub
    Private Sub DefaultValues()
        DefALVARIAValues(DT_ItServices)
        With DT_ItServices
            ' New grid rows get PrjMaId from this default, so they belong to the open project
            ' without the user entering it.
            .Columns("PrjMaId").DefaultValue = prjNu
            DefALVARIAValues(DT_ItServices)
        End With
    End Sub

    Private Sub dgvPrjITServices_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvPrjITServices.InitNewRow
        ' Computes the key for the new row from GetMaxValue on itacc.ItAccUID and writes it into
        ' the row before any save.
        Dim NewID As Integer = CInt(GetMaxValue("itacc", "ItAccUID", 10000))
        Dim dr As DataRow = dgvPrjITServices.GetDataRow(e.RowHandle)
        dr("ItAccUID") = NewID
        AlvariaMoByValuesDataRow(dr)


    End Sub


    ''' <summary>
    ''' Builds a report of every itacc row whose ItAccUser is the given contact, with no PrjMaId
    ''' filter. It shows the report only when preview is True; otherwise the caller gets it back
    ''' configured but not displayed.
    ''' </summary>
    Private Sub RunUserAccountsReport(idItAccUser As Integer, ByRef rptItServiceInfo As rptAssetItInfoList, preview As Boolean)

        Dim dt As New DataTable
        Dim ta As New MySqlDataAdapter
        Dim qstring As String

        ' COALESCE turns a missing first or last name into an empty string, so a contact with only
        ' a first name still gets a group label instead of NULL.
        qstring = "SELECT ItAccUID,ItAccDesc,ItAccLogin,ItAccPw,ItAccNotes,concat(COALESCE(`addcocn`.`AddCnFn`,''),' ',COALESCE(`addcocn`.`AddCnLn`,'')) AS ItAccUserInfo " _
        & " FROM itacc INNER JOIN addcocn ON addcocn.AddCoCnId=ItAccUser " _
        & " WHERE ItAccUser=" & idItAccUser

        LoadDataSimple(dt, ta, qstring, "rptitacc")

        rptItServiceInfo.DataSource = dt
        rptItServiceInfo.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
        rptItServiceInfo.rptPrjHdr.ReportSource = PrjHdrReport(prjNu)

        Dim gfHeader1 As New DevExpress.XtraReports.UI.GroupField
        gfHeader1.FieldName = "ItAccUserInfo"
        gfHeader1.SortOrder = XRColumnSortOrder.Ascending

        ' Groups the detail rows under one header per user name, and the sort field below orders
        ' each user's accounts by ItAccDesc.
        rptItServiceInfo.grpHdrUser.GroupFields.Add(gfHeader1)

        Dim gf As New DevExpress.XtraReports.UI.GroupField
        gf.FieldName = "ItAccDesc"
        gf.SortOrder = XRColumnSortOrder.Ascending
        rptItServiceInfo.Detail.SortFields.Add(gf)
        Dim myFtr As New rptPrjStdFtr
        myFtr.lblFtrDocDesc.Text = "Account Info For: " & clsCostModel.GetPrjNuDesc(dr_PrjInfo)
        rptItServiceInfo.rptAlvariaFtr.ReportSource = myFtr
        If preview Then
            ShowReport(rptItServiceInfo)
        End If

    End Sub
    Private Sub btnUserAccounts_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUserAccounts.ItemClick
        With dgvPrjITServices
            ' The new-item row and the auto filter row have no underlying DataRow, so both are
            ' rejected before GetFocusedDataRow is used.
            If .FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                XtraMessageBox.Show("Please select a valid row and try again.")

            ElseIf .IsFilterRow(.FocusedRowHandle) Then
                XtraMessageBox.Show("Please select a valid row and try again.")
            Else
                Dim drCurrent As DataRow = dgvPrjITServices.GetFocusedDataRow
                If IsDBNull(drCurrent("ItAccUser")) Then
                    XtraMessageBox.Show("Record does not have a User.")
                Else
                    ' ItAccUser is the addcocn contact ID that RunUserAccountsReport joins on.
                    Dim iColId As Integer = CInt(drCurrent("ItAccUser"))
                    Dim RptItAcc As New rptAssetItInfoList
                    RunUserAccountsReport(iColId, RptItAcc, True)
                End If

            End If
        End With
    End Sub

    Private Sub btnSendList_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSendList.ItemClick
        With dgvPrjITServices
            If .FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                XtraMessageBox.Show("Please select a valid row and try again.")

            ElseIf .IsFilterRow(.FocusedRowHandle) Then
                XtraMessageBox.Show("Please select a valid row and try again.")
            Else
                Dim drCurrent As DataRow = dgvPrjITServices.GetFocusedDataRow
                If IsDBNull(drCurrent("ItAccUser")) Then
                    XtraMessageBox.Show("Record does not have a User.")
                Else
                    Dim iColId As Integer = CInt(drCurrent("ItAccUser"))
                    Dim prevReport As Boolean = False
                    Dim prevEmails As Boolean = True
                    ' Button2 makes "No" the default, so pressing Enter sends without a report
                    ' preview.
                    Dim myResult As DialogResult = XtraMessageBox.Show("Do you want to preview Report prior to Sending?", "Send Report", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    If myResult = DialogResult.Yes Then
                        prevReport = True
                    End If
                    Dim myResult2 As DialogResult = XtraMessageBox.Show("Do you want to preview Emails Prior to Sending?", "Preview Emails", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If myResult2 = DialogResult.No Then
                        prevEmails = False
                    End If


                    ' The email preview answer is passed twice, for both the report-in-email
                    ' preview and the email preview flags, and email is always requested from this
                    ' button.
                    SendAccountInfo(iColId, "User Account Info", prevReport, True, prevEmails, prevEmails)
                End If
            End If
        End With

    End Sub

    Private Sub btnAccountList_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAccountList.ItemClick

        Dim RptItAcc As New rptAssetItInfoList
        Dim dt As New DataTable
        Dim ta As New MySqlDataAdapter
        ' Unlike the per-user report, this reads the vwitaccounts view for the whole project and
        ' previews it straight away.
        Dim qstring As String = "SELECT * FROM vwitaccounts WHERE PrjMaId=" & prjNu

        LoadDataSimple(dt, ta, qstring, "rptItAccounts")

        RptItAcc.DataSource = dt
        RptItAcc.prjNu.Value = prjNu
        RptItAcc.rptPrjHdr.ReportSource = PrjHdrReport(prjNu)

        Dim gf As New DevExpress.XtraReports.UI.GroupField
        gf.FieldName = "ItAccDesc"
        gf.SortOrder = XRColumnSortOrder.Ascending
        RptItAcc.Detail.SortFields.Add(gf)
        Dim myFtr As New rptPrjStdFtr
        myFtr.lblFtrDocDesc.Text = "Account Info For: " & clsCostModel.GetPrjNuDesc(dr_PrjInfo)
        RptItAcc.rptAlvariaFtr.ReportSource = myFtr
        RptItAcc.ShowRibbonPreview()

    End Sub

    ''' <summary>
    ''' contactId must be a key in DropDowns.dtAddCoCnInfo; Rows.Find returns Nothing otherwise, and
    ''' the next line then throws.
    ''' </summary>
    Sub SendAccountInfo(contactId As Integer, reportDesc As String, preview As Boolean, email As Boolean, emailRptPreview As Boolean, previewEmails As Boolean)
        Dim drCoid As DataRow = DropDowns.dtAddCoCnInfo.Rows.Find(contactId)
        Dim strCoAbb As String = CStr(drCoid("AddCoAbb"))
        Dim strCoFullNm As String = CStr(drCoid("AddCoNm"))
        Dim strAddCnFnLn As String = CStr(drCoid("addCnFnLn"))
        Dim strRptBody As String

        Dim strRptShort As String = reportDesc.Replace(" ", "_")
        ' For "User Account Info" this gives a name like User_Account_Info_ then the
        ' yyyyMMdd_HHmmss timestamp, then the current company and contact company abbreviations.
        Dim strDocFn As String = strRptShort & "_" & Now.ToString("yyyyMMdd_HHmmss") & "_" & curCompanyAbb & "_" & strCoAbb
        Dim strRptFnPdf As String = strDocFn & ".pdf"
        Dim strRptFnPath As String = "none"
        ' With no email on file, previewEmails is forced True so the user can choose a recipient
        ' in the email dialog.
        If IsDBNull(drCoid("AddCnEm")) Then
            Dim myresult As DialogResult
            myresult = XtraMessageBox.Show(strAddCnFnLn & " does not have a valid email address, please select a recipient on the Email Dialog", "Send Proposal", MessageBoxButtons.OK, MessageBoxIcon.Information)

            previewEmails = True
        Else
            strRptFnPath = CStr(DT_AddCoCn.Rows.Find(contactId)("AddCnEm"))
        End If
        Dim RptItAcc As New rptAssetItInfoList
        ' The report is built, and shown if requested, before any email is composed.
        RunUserAccountsReport(contactId, RptItAcc, preview)
        Try

            If email Then
                Try
                    Dim myMailMessage As New System.Net.Mail.MailMessage
                    Dim strProj As String = clsCostModel.GetPrjNuDesc(dr_PrjInfo)

                    strRptBody = ""
                    Dim strSubject As String = "Send Report"
                    Dim strMsgSubject As String = reportDesc & " for: " & strProj
                    ' The body greets the contact by name, then adds strRptBody (empty here) and a
                    ' signature from the current user and company globals.
                    Dim strMsgBody As String = strAddCnFnLn & "," & System.Environment.NewLine & System.Environment.NewLine &
                    strRptBody & System.Environment.NewLine & System.Environment.NewLine &
                    "Thanks," & System.Environment.NewLine & System.Environment.NewLine &
                    curUserFullName & System.Environment.NewLine &
                    curCompanyName & System.Environment.NewLine &
                    curCompanyAddress & System.Environment.NewLine &
                    curUserEmail & System.Environment.NewLine &
                    curUserPhone
                    ' Recipients are added for the contact before the mail client is chosen.
                    AddEmailAddresses(contactId)
                    ' emailApplication selects the mail client; a value of 1 sends through
                    ' SendOutlookEmail with the subject "<reportDesc> for: <project description>".
                    Select Case emailApplication
                        Case 1
                            SendOutlookEmail(strMsgSubject, strMsgBody)
                        Case 2

                        Case 3

                    End Select

                Catch ex As Exception

                    ' Shows the full exception text, so failures in composing or sending reach the
                    ' user.
                    XtraMessageBox.Show("Report Could not be saved.  Check your settings and try again. Error: " & ex.ToString, "Proposal", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            End If
        Catch ex As Exception


        End Try

    End Sub

    Private Sub btnGoToWebsite_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGoToWebsite.ItemClick
        With dgvPrjITServices
            If .FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                XtraMessageBox.Show("Please select a valid row and try again.")

            ElseIf .IsFilterRow(.FocusedRowHandle) Then
                XtraMessageBox.Show("Please select a valid row and try again.")
            Else

                Dim drCurrent As DataRow = .GetFocusedDataRow
                ' A NULL link is reported instead of being passed on; a non-empty value goes to
                ' WebsiteLink as stored.
                If IsDBNull(drCurrent("ItAccLink")) Then
                    XtraMessageBox.Show("Record does not have a Website Link.")
                Else
                    Dim strPr As String = CStr(drCurrent("ItAccLink"))
                    WebsiteLink(strPr)
                End If
            End If
        End With
    End Sub


End Class
