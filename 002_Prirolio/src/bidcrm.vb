' Shared helpers for the main window's tabbed document area, the wait form, user and connection
' setup, and default values for task tables. Open tabs are found by the Tag of their hosted
' control, which the open helpers set to the tab caption; each lookup scans floating documents
' first, then docked ones. Connection setup relies on order: SetupCompanyConnection reads server
' and port from drInstance, then SetupPrjConnection builds and test-opens the instance connection
' string from them. Long loads are wrapped between StartWaitForm and StopWaitForm, and every error
' path that leaves early closes the wait form first.
Imports MailKit.Net.Smtp
Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraSplashScreen
Imports CaltaBex

Module bidcrm
    Public currentDomain As AppDomain = AppDomain.CurrentDomain
    Public dorneniaUser As Boolean = True
    Public CurrentVersion As String
    ''' <summary>
    ''' Declared without a type, so the field is Object and calls on it are resolved at run time.
    ''' </summary>
    Public EmailClient = New SmtpClient

    Public defOptionalDate As Date
    Public alvariaConnStatus As Boolean = True
    Public WaitForm As Boolean = False
    Public alvariaCmd As MySqlConnector.MySqlCommand
    Public dr_Session As DataRow
    Public cmdDelete As MySqlConnector.MySqlCommand
    Public drHdrRpt As DataRow

    Public Sub AddNavBarAllItem(ByRef navBar As NavBarGroup)
        ' The new link carries "%" as its Tag and "All" as its caption.
        Dim itAll As New NavBarItem With {.Tag = "%", .Caption = "All"}
        navBar.ItemLinks.Add(itAll)
    End Sub
    ''' <summary>
    ''' Activates every document whose control Tag text equals caption and returns True if at least
    ''' one matched. The scan does not stop at a match, so when several match, the last one
    ''' activated stays in front. The return type is not declared, so callers get an Object and
    ''' compare it with True.
    ''' </summary>
    Public Function CheckForForm(ByVal caption As String)
        Dim foundForm = False
        Dim tobeActivatedDoc As BaseDocument
        For Each doc As BaseDocument In mainForm.tabbedView.FloatDocuments
            ' Controls without a Tag are skipped so that ToString is never called on Nothing.
            If IsNothing(doc.Control.Tag) Then Continue For
            If doc.Control.Tag.ToString = caption Then
                mainForm.tabbedView.ActivateDocument(doc.Control)
                foundForm = True
                tobeActivatedDoc = doc
            Else

            End If
        Next doc

        For Each doc As BaseDocument In mainForm.tabbedView.Documents
            If IsNothing(doc.Control.Tag) Then Continue For
            If doc.Control.Tag.ToString = caption Then
                mainForm.tabbedView.ActivateDocument(doc.Control)
                foundForm = True
                tobeActivatedDoc = doc
            Else

            End If
        Next

        Return foundForm
    End Function

    ''' <summary>
    ''' Disposes the document whose Tag equals caption. Exit For leaves only the current loop, so
    ''' the docked scan still runs, and a docked match replaces a floating one found earlier.
    ''' </summary>
    Public Sub CloseEditForm(ByVal caption As String)
        Dim formFound As BaseDocument
        'float forms search
        For Each doc As BaseDocument In mainForm.tabbedView.FloatDocuments
            If IsNothing(doc.Control.Tag) Then Continue For
            If doc.Control.Tag.ToString = caption Then
                mainForm.tabbedView.ActivateDocument(doc.Control)
                formFound = doc
                Exit For
            Else

            End If
        Next doc

        For Each doc As BaseDocument In mainForm.tabbedView.Documents
            If IsNothing(doc.Control.Tag) Then Continue For
            If doc.Control.Tag.ToString = caption Then
                mainForm.tabbedView.ActivateDocument(doc.Control)
                formFound = doc
                Exit For
            Else

            End If
        Next

        ' No match leaves formFound as Nothing, and nothing is closed.
        If IsNothing(formFound) Then Exit Sub
        formFound.Dispose()
    End Sub

    ''' <summary>
    ''' Matches on the first space-separated word of the control's Text, not on its Tag. For
    ''' example, Text "P12 Cost Accounts" with caption "P12" matches. Untagged controls are still
    ''' skipped.
    ''' </summary>
    Public Sub CloseProjectCostForms(ByVal caption As String)
        Dim tobeDisposeDoc As BaseDocument
        Dim prjDocuments As New List(Of DevExpress.XtraBars.Docking2010.Views.Tabbed.Document)
        For Each doc As BaseDocument In mainForm.tabbedView.FloatDocuments
            If IsNothing(doc.Control.Tag) Then Continue For
            Dim tab = doc.Control.Text.ToString()
            Dim contractAbbrevation As String = tab.Split(" "c)(0)
            If contractAbbrevation = caption Then

                prjDocuments.Add(doc)
            Else

            End If
        Next doc

        For Each doc As BaseDocument In mainForm.tabbedView.Documents
            If IsNothing(doc.Control.Tag) Then Continue For
            Dim tab = doc.Control.Text.ToString()
            Dim contractAbbrevation As String = tab.Split(" "c)(0)
            If contractAbbrevation = caption Then

                prjDocuments.Add(doc)
            Else

            End If
        Next
        ' Closing happens only after both scans, so the view's document collections are not
        ' changed while they are being enumerated.
        For Each tobeDisposeDoc In prjDocuments
            mainForm.tabbedView.Controller.Close(tobeDisposeDoc)
        Next
    End Sub

    ''' <summary>
    ''' Copies every column value of the dtUser row at index existingUserId into a new row,
    ''' overwrites the id, user name and password, then saves through UpdateUserProfile.
    ''' </summary>
    Public Sub CopyUserSettings(ByVal newUserId As Integer, ByVal newUserName As String, ByVal newUserPassword As String, Optional ByVal existingUserId As Integer = 11058)
        Dim drUser = dtUser.Rows(existingUserId)
        Dim drNewUser = dtUser.NewRow()
        drNewUser.ItemArray = drUser.ItemArray
        drNewUser("AddCoCnId") = newUserId
        drNewUser("AlvariaUserName") = newUserName
        drNewUser("AlvariaUserPw") = newUserPassword
        dtUser.Rows.Add(drNewUser)
        UpdateUserProfile()

    End Sub
    Public Sub FillPrjMa(ByVal prjStPhId As String, ByVal PrjStateId As String)
        parPrjFillStatus.Value = prjStPhId
        parPrjFillState.Value = PrjStateId
        ' Both filter parameters must be set before the fill, because the adapter's query reads
        ' them.
        FillDatatable(dtProjects, taProjects, True)
        ' The counts' query is set up by the project list (frmPrjUser.SetupNavBar), which may not have opened yet.
        If taPrjStatusCount.SelectCommand IsNot Nothing Then FillDatatable(dtPrjStatusCount, taPrjStatusCount, True)
    End Sub

    ''' <summary>
    ''' With clearData False, the existing rows stay and the fill adds to them.
    ''' </summary>
    Public Sub FillPayLibraryBidResults(ByVal CmoPayLibId As Integer, Optional ByVal clearData As Boolean = True)
        If clearData Then
            dt_cmopaybidres_items.Clear()
        Else
        End If
        parCmoPayBidResItems_CmoPayLibId.Value = CmoPayLibId
        FillDatatable(dt_cmopaybidres_items, ta_cmopaybidres_items, False)

    End Sub

    Public Sub SetSplashScreenCaption(ByVal WaitFormCaption As String)
    End Sub
    Public Sub Logout()
        ' Clearing the saved login and saving it before exiting means the next start does not
        ' restore the session. Environment.Exit ends the process with code 1 without closing forms
        ' normally.
        My.Settings.LoginInstance = ""
        My.Settings.LoginState = False
        My.Settings.Save()
        Environment.Exit(1)

    End Sub
    Public Sub MySqlConnection_StateChange(sender As Object, e As StateChangeEventArgs)

    End Sub
    ''' <summary>
    ''' Common code to open the Admin Forms
    ''' </summary>
    Public Sub OpenAdminUserControl(ByVal newAdminForm As UserControl, ByVal adminBtn As BarButtonItem)

        ' An admin tab is identified by the button caption. An open tab with that Tag is activated
        ' instead of opening a second copy.
        For Each doc As BaseDocument In mainForm.tabbedView.FloatDocuments
            If doc.Control.Tag = adminBtn.Caption Then
                mainForm.tabbedView.ActivateDocument(doc.Control)
                Exit Sub
            Else

            End If
        Next doc

        For Each doc As BaseDocument In mainForm.tabbedView.Documents
            Dim tabTag As String = doc.Control.Tag
            If tabTag = adminBtn.Caption Then

                mainForm.tabbedView.ActivateDocument(doc.Control)
                Exit Sub
            Else

            End If
        Next
        ' The caption is set as Tag before the control is added, so later calls find this tab.
        With newAdminForm
            .Tag = adminBtn.Caption
            .Text = adminBtn.Caption
            .Show()
        End With
        Dim addedview = mainForm.documentManager.View.AddDocument(newAdminForm)
    End Sub
    ''' <summary>
    ''' Text and Tag are both set to caption, which lets CheckForForm and CloseEditForm find the tab
    ''' later. Because newAdminForm is typed Object, its members are bound at run time.
    ''' </summary>
    Public Sub OpenForm(ByVal newAdminForm As Object, ByVal caption As String)
        StartWaitForm(caption)

        Dim addedview = mainForm.documentManager.View.AddDocument(newAdminForm)
        With newAdminForm
            .Text = caption
            .Tag = caption
            .MdiParent = mainForm
            .Show()
        End With
        StopWaitForm()
    End Sub
    Public Sub OpenEntityItems(ByVal EntityId As Object, ByVal caption As String, Optional ByVal FormType As String = "")
        Dim form As New frmEntityItems()
        With form
            .entityId = EntityId
            .FormType = FormType
        End With
        ' Only the exact value "Dialog" opens the form modally, outside the tab area. Any other
        ' value opens it as a tab.
        If FormType = "Dialog" Then
            form.ShowDialog()
        Else

            OpenForm(form, caption)
        End If
    End Sub
    Public Sub OpenPrjAccountCodes(ByVal prjNu As Integer, ByVal tabText As String, Optional dialog As Boolean = False)
        Try

            StartWaitForm(tabText)

            ' If a tab with this text already exists, CheckForForm activates it, and the wait form
            ' started above must be closed before leaving.
            If CheckForForm(tabText) = True Then
                StopWaitForm()
                Exit Sub
            End If

            Dim frmPrjAccCost As New frmPrjCosAcc

            With frmPrjAccCost
                .prjNu = prjNu

                .Text = tabText
                .Tag = tabText
                ' A non-top-level, borderless form can be hosted as a document inside the tabbed
                ' view.
                .TopLevel = False
                .FormBorderStyle = FormBorderStyle.None
                If dialog Then
                    frmPrjAccCost.pgrDialog.Visible = True
                End If
                .Show()

            End With

            Dim sashView = mainForm.documentManager.View.AddDocument(frmPrjAccCost)
        Catch ex As Exception
            ' The wait form is closed before the error is reported, so the report is not hidden
            ' behind it.
            StopWaitForm()
            SubmitException("Cost Accounts", ex, "Could not load Project, please contact support.", "Load Project")
        End Try


    End Sub

    Public Sub SetupEmailAttachmentTable()
        ' A null EmailApplication falls back to 1.
        If IsDBNull(drUser("EmailApplication")) Then
            modUsers.emailApplication = 1
        Else
            modUsers.emailApplication = CInt(drUser("EmailApplication"))
        End If

        ' Adding a column whose name already exists throws, so this runs once for these tables.
        dtEmailAttList.Columns.Add("filePath", Type.GetType("System.String"))
        dtEmailAttList.Columns.Add("fileName", Type.GetType("System.String"))
        dtEmailTo.Columns.Add("Name", Type.GetType("System.String"))
        dtEmailTo.Columns.Add("Email", Type.GetType("System.String"))
        dtEmailCc.Columns.Add("Name", Type.GetType("System.String"))
        dtEmailCc.Columns.Add("Email", Type.GetType("System.String"))
    End Sub
    Public Sub SetupPrjConnection(Optional ByVal Admin As Boolean = False)
        ' The admin login uses a fixed user name and takes its password from the application
        ' config. Otherwise the credentials come from the current instance row.
        If Admin Then
            CompanyDbUser = "prirolio"
            CompanyDbUserPw = Configuration.ConfigurationManager.AppSettings("AdminDbPassword")
        Else
            CompanyDbUser = drInstance("InstanceDbUser")
            CompanyDbUserPw = drInstance("InstanceDbPw")
        End If

        ' curCompanyServer and curInstancePort must already be set by SetupCompanyConnection.
        Dim MySqlConnStr As New MySqlConnector.MySqlConnectionStringBuilder With {
            .Port = curInstancePort,
            .Server = curCompanyServer,
            .UserID = CompanyDbUser,
            .Password = CompanyDbUserPw,
            .Database = curInstance,
            .Pooling = True,
            .ConnectionTimeout = 60,
            .DefaultCommandTimeout = 30,
            .TreatTinyAsBoolean = True,
            .AllowUserVariables = True
        }
        ' The admin string is kept separately. The instance string is also handed to clsCostModel.
        If Admin Then
            csPrirolioMySqlAdmin = MySqlConnStr.ConnectionString

        Else
            csPrirolio = MySqlConnStr.ConnectionString
            clsCostModel.csPrirolioCostModel = MySqlConnStr.ConnectionString
        End If

        Try
            ' Test-opens a connection and closes it at once, only to surface login or network
            ' errors early.
            Using conn = New MySqlConnector.MySqlConnection(MySqlConnStr.ConnectionString)
                conn.Open()
            End Using
        Catch ex As MySqlConnector.MySqlException
            ' Number 0 is treated as unreachable and 1045 as a rejected login. Any other
            ' MySqlException is caught with no message.
            Select Case ex.Number
                Case 0
                    MessageBox.Show("Cannot connect to Projects database. Contact administrator")
                Case 1045
                    MessageBox.Show("Invalid username/password, please try again")
            End Select
        End Try
    End Sub
    Public Sub StartWaitForm(Optional ByVal WaitFormDescription As String = "Prirolio", Optional ByVal WaitFormCaption As String = "Loading...")
        ' The wait form is owned by mainForm, and StopWaitForm closes it.
        SplashScreenManager.ShowForm(mainForm, GetType(alvariaWaitForm), True, True, False)
        SplashScreenManager.Default.SetWaitFormCaption(WaitFormCaption)
        SplashScreenManager.Default.SetWaitFormDescription(WaitFormDescription)
    End Sub

    Public Sub StopWaitForm()
        SplashScreenManager.CloseForm(False)
    End Sub

    Public Sub SubmitIssue()

        Dim subIssue As New frmSubmitIssue
        With subIssue
            .ShowDialog()
        End With
    End Sub
    Public Sub UserLogin()

        Try
            ' Backslashes are doubled and single quotes doubled, so the email fits inside a MySQL
            ' quoted string literal.
            Dim sql = "SELECT * FROM usersettings WHERE UserId ='" & Replace(Replace(curUserEmail, "\", "\\"), "'", "''") & "'"
            LoadDataTable(dtUser, taUser, sql, True)
            ' When no user row matches, Rows(0) throws. The catch then reports the error and calls
            ' Logout, which ends the process.
            drUser = dtUser.Rows(0)
            curCompanyName = drInstance("InstanceDesc")

        Catch ex As Exception
            StopWaitForm()
            XtraMessageBox.Show("Could not locate user, please contact administrator.")
            Logout()
        End Try
    End Sub
    ''' <summary>
    ''' Leaves DbConn open on success. Unlike SetupPrjConnection, error numbers other than 0 and
    ''' 1045 are rethrown to the caller.
    ''' </summary>
    Public Sub VerifyConnection(DbConn As MySqlConnector.MySqlConnection)
        Try
            DbConn.Open()
        Catch ex As MySqlConnector.MySqlException
            Select Case ex.Number
                Case 0
                    MessageBox.Show("Cannot connect to server. Contact administrator")
                Case 1045
                    MessageBox.Show("Invalid username/password, please try again")
                Case Else
                    Throw
            End Select
        End Try
    End Sub
    Public Sub SetupCompanyConnection()
        Logger.Mark("SetupCompanyConnection", Nothing)
        ' Must run before SetupPrjConnection, which builds its connection string from these two
        ' values.
        curCompanyServer = drInstance("InstanceServer")
        curInstancePort = drInstance("InstancePort")
    End Sub
    ''' <summary>
    ''' Sets column defaults so rows added later to these tables start filled in. Both tables are
    ''' stamped with the current user, project and CorMaId.
    ''' </summary>
    Public Sub DefValuesTasks(ByRef dt_issues As DataTable, ByRef dt_issue_items As DataTable, ByVal prj As Integer, Optional CorMaId As Integer = 0, Optional PayItemId As Integer = 0)

        With dt_issues
            .Columns("IssMaRes").DefaultValue = curUser
            .Columns("PrjMaId").DefaultValue = prj
            .Columns("IssMaStId").DefaultValue = 0
            ' The due date defaults to three days ahead: a call on the 10th gives the 13th,
            ' formatted for MySQL.
            .Columns("IssMaDaDue").DefaultValue = DateTimeMySqlFormat(Now.AddDays(3))
            DefALVARIAValues(dt_issues)
            .Columns("CorMaId").DefaultValue = CorMaId
            ' A PayItemId of 0 leaves the CmoPayMaId default as it was.
            If PayItemId = 0 Then
            Else

                .Columns("CmoPayMaId").DefaultValue = PayItemId
            End If

        End With
        With dt_issue_items
            .Columns("IssItemRes").DefaultValue = curUser
            .Columns("IssItemDa").DefaultValue = DateTimeMySqlFormat(Now)
            .Columns("IssItemAct").DefaultValue = 0
            .Columns("IssItemSt").DefaultValue = 0
            .Columns("PrjMaId").DefaultValue = prj
            DefALVARIAValues(dt_issue_items)
            .Columns("CorMaId").DefaultValue = CorMaId
        End With
    End Sub
    Public Function GetForms() As DataTable
        Dim dt As New DataTable
        Dim lstForms As New List(Of Form)
        Dim formType As Type = Type.GetType("System.Windows.Forms.Form")
        ' One column is made for each public field of Form, using that field's name and type.
        Dim lstFields = GetType(Form).GetFields()
        For Each prop In lstFields
            dt.Columns.Add(prop.Name, prop.FieldType)
        Next
        For Each frm In lstForms
            Dim dr As DataRow = dt.NewRow()
            For Each prop In lstFields
                dr(prop.Name) = prop.GetValue(frm)
            Next
            dt.Rows.Add(dr)
        Next

        Return dt
    End Function
    Public Function GetDORNENIAPayLibraryRow(ByVal CmoPayLibId As Integer) As DataRow

        ' Rows.Find needs a primary key on the table and returns Nothing when no row has that key.
        Dim drPayItem = dt_cmopaylib_dornenia.Rows.Find(CmoPayLibId)
        Return drPayItem
    End Function
    Public Function GetLayoutRow(ByVal LayoutId As Integer) As DataRow
        ' The parameter is set before the cleared table is refilled. The first row is returned, or
        ' Nothing when the layout id has no row.
        parGridId.Value = LayoutId
        dtGridLayout.Clear()
        FillDatatable(dtGridLayout, taGridLayout, False)
        Dim drGrid As DataRow = Nothing
        If dtGridLayout.Rows.Count = 0 Then
        Else
            drGrid = dtGridLayout.Rows(0)
        End If
        Return drGrid
    End Function

End Module
