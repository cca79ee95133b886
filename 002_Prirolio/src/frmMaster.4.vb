Imports System.ComponentModel

Imports System.Data.SqlClient
Imports DevExpress.Data
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars.Docking2010.Views.Tabbed
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.Preview
Imports MailKit

Imports Microsoft.Win32
Imports MySqlConnector
Imports Newtonsoft.Json
Imports System.IO
Imports System.Net
Imports System.Net.Mail

Imports System.Net.WebRequestMethods
Imports CaltaBex
Imports CaltaBex.RevitType_v1
Imports System.Data.OleDb

Partial Public Class frmMaster
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    ' Shortcut sequence and state tracking
    Dim sequenceIndex As Integer = 0
    ''' <summary>
    ''' Runs the main ribbon window from sign-in to close. ApplicationStartup checks the user
    ''' against the MySQL user table, either through the login dialog or with stored settings, then
    ''' loads the user's instances into dtUserCompanies and sets up the connections. The Shown
    ''' handler reads that table to pick the current company, loads defaults, and opens a fixed Home
    ''' or Projects tab. It then applies per-user ribbon visibility and records how long startup
    ''' took. Tab activation switches the shared cost-model globals and the merged ribbon, and
    ''' closing saves the window geometry and the skin. Most ribbon buttons use CheckForForm on
    ''' their caption before they build a child form, and they host it in the document manager.
    ''' </summary>
    ReadOnly targetSequence As Keys() = {Keys.P, Keys.D2, Keys.D6}

    ''' <summary>
    ''' Runs once the window is visible, so the splash and wait forms cover the whole setup; the
    ''' company and user setup calls come before LoadMasterForm and the tabs, which read what they
    ''' set.
    ''' </summary>
    Private Sub MainForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        PrirolioSplashScreen("Starting....")
        SessionBegin()

        ' The filter is built from curInstance; if no row of dtUserCompanies matches, indexing
        ' element 0 on the next line throws and startup stops.
        drUserCompany = dtUserCompanies.Select("InstanceId='" & curInstance & "'")
        curCompany = drUserCompany(0)!CompanyId

        host = System.Net.Dns.GetHostName()
        ' Takes the last entry of the address list DNS returns for this machine; the order and
        ' address family depend on the resolver, and an empty list would throw.
        LocalHostaddress = System.Net.Dns.GetHostEntry(host).AddressList.Last().ToString()
        DeviceHostIp = host & " - PC IP:" & LocalHostaddress
        Dim CurVer = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
        SetupCompanyDefaults()
        SetupUserSettings()
        SetupReportDataSource()
        Dim strEntryAssemblyLocation As String = System.Reflection.Assembly.GetEntryAssembly().Location
        Dim strProductVersion As String = FileVersionInfo.GetVersionInfo(strEntryAssemblyLocation).FileVersion
        ' The caption uses bidcrm.CurrentVersion, not the version values read on the lines above.
        Me.Text = curCompanyName & " - " & bidcrm.CurrentVersion
        LoadMasterForm()

        ' Create Home page
        If GetUserSetting("Prirolio Home") = "1" Then
            ' The Home tab cannot float or close, and its "Home" Tag lets
            ' tabbedView_DocumentActivated reload projects each time it becomes active.
            UserHome = New frmUserHome
            UserHome.Tag = "Home"
            Dim tagPage = documentManager.View.AddDocument(UserHome, Nothing)
            tagPage.Properties.AllowFloat = DevExpress.Utils.DefaultBoolean.False
            tagPage.Properties.AllowClose = DevExpress.Utils.DefaultBoolean.False
            tagPage.Tag = "Home"
            tagPage.Caption = "Home"
            ' With Home enabled, projects are loaded and the button shown, but no Projects tab is
            ' opened here.
            If GetUserSetting("Projects") = "1" Then
                LoadProjects()
                btnProjects.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End If
        Else
            ' Without Home, the projects form becomes the fixed first tab instead.
            btnHome.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            If GetUserSetting("Projects") = "1" Then
                btnProjects.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                LoadProjects()
                ' Create Projects page
                tabPrjUser = New frmPrjUser
                ' Creates the layouts folder before the projects form exists, so later layout file
                ' access under pathLayouts has a directory.
                If Not System.IO.Directory.Exists(pathLayouts) Then
                    System.IO.Directory.CreateDirectory(pathLayouts)
                End If

                'Use the document manager to load the ribbon
                If Me.tabbedView Is Nothing Then
                    ' Checked before AddDocument, because the activation and merge steps below
                    ' need the tabbed view.
                    Throw New InvalidOperationException("DocumentManager1.View must be a TabbedView.")
                End If

                Dim newDocument = tabbedView.AddDocument(tabPrjUser, Nothing)
                tabbedView.Controller.Activate(newDocument)

                newDocument.Properties.AllowFloat = DevExpress.Utils.DefaultBoolean.False
                newDocument.Properties.AllowClose = DevExpress.Utils.DefaultBoolean.False
                ' MdiParent and Show come after the form is added as a document.
                With tabPrjUser
                    .Tag = tabPrjUser.Text
                    .MdiParent = Me
                    .Show()
                End With

                ' Merge ribbon from the document
                RibbonControl1.UnMergeRibbon()
                ' Unmerging first leaves only the projects form's ribbon merged into the main
                ' ribbon; merging again without that would stack a second merge.
                RibbonControl1.MergeRibbon(tabPrjUser.RibbonControl1)
                ' Re-activates whatever document activeDocument currently holds, not necessarily
                ' the new projects tab.
                documentManager.View.ActivateDocument(activeDocument)
            End If
        End If

        SetupCustomReports(Me.Ribbon, "Home")
        LoadUserDashboard()
        SetModulePermissions()
        StopWaitForm()
        ' The elapsed time runs from wherever alvariaStopwatch was started; it is saved in seconds
        ' on the session row and written through ta_Session.
        alvariaStopwatch.Stop()
        dr_Session("SessionStartUp") = alvariaStopwatch.Elapsed.TotalSeconds
        UpdateSystemDatatable(dt_Session, ta_Session, "")
        ' Runs last, after permissions have set which ribbon pages and groups are visible.
        SetupPrirolioCommands(Me.Name, RibbonControl1)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Ends in one of three ways: a user row is loaded, the login fails and the app exits, or the
    ''' dialog is cancelled and the app exits. Every later step needs dtPrirolioUser to hold a row.
    ''' </summary>
    Private Sub ApplicationStartup()
        If My.Settings.LoginState = False Then
            StopWaitForm()
            ' The dialog is filled with the current in-memory credentials; after OK the code reads
            ' the credentials back from My.Settings, not from the dialog's text boxes.
            Using frmLogin As New frmAlvariaLogin
                With frmLogin
                    .txtLogin.Text = curUserEmail
                    .txtPassword.Text = curUserPw
                End With
                frmLogin.TopMost = True

                frmLogin.ShowDialog()

                If frmLogin.DialogResult = DialogResult.OK Then
                    curUserEmail = My.Settings.UserName
                    curUserPw = My.Settings.alvariaPassword

                    Dim strFillUser As String
                    ' A user is accepted only with UserStatus 100 and an exact id and password
                    ' match, both sent as parameters.
                    strFillUser = "Select * FROM User WHERE UserStatus =100 AND UserId =@UserId AND UserPw=@UserPw"
                    Using dcUser As New MySqlConnection(csPrirolioSystem)
                        dcUser.Open()
                        Dim cmdUser As New MySqlCommand(strFillUser, dcUser)
                        cmdUser.Parameters.AddWithValue("@UserId", curUserEmail)
                        cmdUser.Parameters.AddWithValue("@UserPw", curUserPw)
                        LoadDataTableCmdPar(dtPrirolioUser, taPrirolioUser, cmdUser, True)
                    End Using

                    'Check if returned record is valid
                    If dtPrirolioUser.Rows.Count = 0 Then
                        StopWaitForm()
                        XtraMessageBox.Show("Invalid Credentials, please try again.")
                        Logout()
                        ' Application.Exit does not stop this method, so Exit Sub is needed to
                        ' keep the rest of startup from running.
                        Application.Exit()
                        Exit Sub
                    Else
                        drPrirolioUser = dtPrirolioUser.Rows(0)
                        'Save Login Name and password if selected
                        If My.Settings.alvariaSavePassword = True Then
                            ' LoginState is set only when the user chose to save the password, so
                            ' the next start skips the dialog and takes the Else branch.
                            My.Settings.LoginState = True
                            My.Settings.Save()
                        End If
                    End If
                Else
                    Application.Exit()
                    Exit Sub
                End If
            End Using
        Else
            ' No need to log in, User already has the credentials.
            curUserEmail = My.Settings.UserName
            ' Same query as the dialog path, using the stored credentials; a failure here means
            ' the saved login no longer matches an active user.
            curUserPw = My.Settings.alvariaPassword

            Dim strFillUser As String
            strFillUser = "SELECT * FROM User WHERE UserStatus =100 AND UserId =@UserId AND UserPw=@UserPw"
            Using dcUser As New MySqlConnection(csPrirolioSystem)
                dcUser.Open()
                Dim cmdUser As New MySqlCommand(strFillUser, dcUser)
                cmdUser.Parameters.AddWithValue("@UserId", curUserEmail)
                cmdUser.Parameters.AddWithValue("@UserPw", curUserPw)
                LoadDataTableCmdPar(dtPrirolioUser, taPrirolioUser, cmdUser, True)
            End Using

            If dtPrirolioUser.Rows.Count = 0 Then
                StopWaitForm()
                XtraMessageBox.Show("User not valid, contact your adminstrator.", "Login")
                Logout()
                Application.Exit()
                Exit Sub
            Else
                drPrirolioUser = dtPrirolioUser.Rows(0)
            End If
        End If
        Logger.Mark("Login Successful", Nothing)
        SetupExceptions()
        ' FormClosing checks this flag before it writes skin settings to drUser, so a failed or
        ' cancelled login saves nothing.
        UserLoggedIn = True

        'get company id
        Dim strSql As String = "SELECT * FROM vwUserInstance " &
                               "WHERE UserId=@UserName "
        ' Loads every instance row for the user name into dtUserCompanies; the Shown handler later
        ' selects the current company from this table.
        Using dc As New MySqlConnection(csPrirolioSystem)
            dc.Open()
            Dim cmd As New MySqlCommand(strSql, dc)
            parFillUser = New MySqlConnector.MySqlParameter("@UserName", MySqlDbType.VarChar)
            cmd.Parameters.Add(parFillUser)
            parFillUser.Value = My.Settings.UserName

            LoadDataTableCmdPar(dtUserCompanies, taUserCompanies, cmd, True)
        End Using


        PopulateInstances()


        ' Major.Minor.Build, which LoadMasterForm shows in lblVersion.
        CurrentVersion = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
        ' Order matters: the instance comes first, then the company connection, then both project
        ' connections (False then True), and the settings sync runs last against them.
        SetupInstance()
        SetupCompanyConnection()
        SetupPrjConnection(False)
        SetupPrjConnection(True)
        SyncInstanceSettings()

        Logger.Mark("Instance Settings Synced", Nothing)
        UserLogin()
        Try
            ' The saved skin is applied only when both the skin and the palette are non-null; any
            ' error is swallowed so a bad stored skin name cannot stop startup.
            If IsDBNull(drUser!ActiveSkinName) Then
            ElseIf IsDBNull(drUser!ActiveSvgPalletteName) Then
            Else
                DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(drUser!ActiveSkinName, drUser!ActiveSvgPalletteName)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SyncInstanceSettings()
        ' Calls the Prirolio_SyncInstanceSettings stored procedure through RunPrirolioSqlScript,
        ' with @p_result as its output argument.
        RunPrirolioSqlScript("CALL Prirolio_SyncInstanceSettings(@p_result);")
    End Sub
    ''' <summary>
    ''' Each page or group takes the setting whose key is its own caption: "" leaves its current
    ''' visibility, "1" shows it, and anything else hides it. The Home page's groups are always
    ''' evaluated, even when Home itself has no setting. Example: a page setting of "0" hides the
    ''' page and leaves its groups alone; "1" shows it and then applies each group's setting.
    ''' </summary>
    Public Sub SetModulePermissions()
        For Each rp As DevExpress.XtraBars.Ribbon.RibbonPage In RibbonControl1.Pages
            Select Case rp.Text
                Case "Home"
                    For Each rg As DevExpress.XtraBars.Ribbon.RibbonPageGroup In rp.Groups
                        Dim strRPGText As String = rg.Text
                        Select Case GetUserSetting(strRPGText)
                            Case ""
                            Case "1"
                                rg.Visible = True
                            Case Else
                                rg.Visible = False
                        End Select
                    Next
            End Select

            Select Case GetUserSetting(rp.Text)
                Case ""
                Case "1"
                    rp.Visible = True
                    For Each rg As DevExpress.XtraBars.Ribbon.RibbonPageGroup In rp.Groups
                        Dim strRPGText As String = rg.Text
                        Select Case GetUserSetting(strRPGText)
                            Case ""
                            Case "1"
                                rg.Visible = True
                            Case Else
                                rg.Visible = False
                        End Select
                    Next
                Case Else
                    rp.Visible = False
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Loads the shared lookup and costing tables, the document master, and an empty-filtered
    ''' assignment table, then warns if the license is close to expiry.
    ''' </summary>
    Private Sub LoadMasterForm()
        LoadPrirolioEntities()
        SetupEmailAttachmentTable()
        SetupReporting()
        AssignDefFolders()
        SetupDropDowns()
        LoadGlobalCostingTables()
        Dim strFillString As String = "SELECT * FROM docmaster WHERE DocMaId LIKE @Id"
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            cmdDocMaster = New MySqlCommand(strFillString, dc)
            ' The "%" value with LIKE matches every DocMaId, so the whole docmaster table is
            ' loaded.
            cmdDocMaster.Parameters.AddWithValue("@Id", "%")
            LoadDataTableCmd(taDocuments, cmdDocMaster, dtDocuments, False)
            ' Registered after the fill, so new rows get DocMaId values that follow the loaded
            ' ones.
            SetupAutoIncrement(taDocuments, "DocMaId")
        End Using
        'Load Document Assignment
        Dim strFillAssignment As String = "SELECT * FROM docassignment WHERE DocMaId=0"
        ' The DocMaId=0 filter gives the table its columns plus only the rows keyed to 0.
        LoadData(DS_CompanyData, dtDocAssignment, taDocAssignment, strFillAssignment, "docassignment", True)
        lblVersion.Caption = CurrentVersion
        ' A null expiration skips the check; because this is the last step, Exit Sub loses
        ' nothing.
        If IsDBNull(drInstance!LicenseExpiration) Then
            Exit Sub
        Else
            Dim dtLicenseExpires As Date = CType(drInstance!LicenseExpiration, Date)
            ' Warns from 14 days before expiry onward, including after it. Example: expiry in 10
            ' days gives a threshold 4 days ago, which is before Now, so it warns; expiry in 20
            ' days gives a threshold 6 days ahead, so no warning.
            If dtLicenseExpires.AddDays(-14) < Now Then
                StopWaitForm()
                XtraMessageBox.Show("PriroLio License is expiring on: " & dtLicenseExpires & " Please contact support to complete renewal.", "PriroLio License Renewal")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ends the session first, then saves window geometry and the skin choice.
    ''' </summary>
    Private Sub frmMaster_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            SessionEnd()
            'Save Form location
            If Me.WindowState = FormWindowState.Minimized Then
            Else
                ' Geometry is stored only when the window is not minimized, so a minimized
                ' window's position and size are never stored as the restore values.
                My.Settings.FormLocation = Me.Location
                My.Settings.FormSize = Me.Size
                My.Settings.MainFormState = Me.WindowState.ToString
                My.Settings.Save()
            End If

            'Save Desired Settings
            If UserLoggedIn Then
                ' These are the same columns ApplicationStartup reads to restore the look and feel
                ' on the next start.
                drUser!ActiveSkinName = DevExpress.LookAndFeel.UserLookAndFeel.Default.ActiveSkinName
                drUser!ActiveSvgPalletteName = DevExpress.LookAndFeel.UserLookAndFeel.Default.ActiveSvgPaletteName
                UpdateUserProfile()
            End If
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' An id of 0 means the user has no dashboard. Rows.Find needs a primary key on dtDashboard; a
    ''' missing row or a load error is skipped quietly, and the wait form is closed on every path.
    ''' </summary>
    Private Sub LoadUserDashboard()
        If UserDashboard = 0 Then
        Else
            Dim dr As DataRow = dtDashboard.Rows.Find(UserDashboard)
            If IsNothing(dr) Then
            Else
                Try
                    modDashboards.LoadDashboardFromDatabase(dr)
                Catch ex As Exception
                End Try

            End If
        End If
        StopWaitForm()
    End Sub

    Private Sub tabbedView_DocumentActivated(sender As Object, e As DocumentEventArgs) Handles tabbedView.DocumentActivated
        Dim view As TabbedView = CType(sender, TabbedView)
        If IsNothing(view.ActiveDocument) Then Exit Sub
        ' Reloads the user's projects each time the Home tab is activated.
        If view.ActiveDocument.Tag = "Home" Then
            LoadMyProjects()
        End If

        ' The choice is made by the hosted control's Name; frmPrjUser and any unknown form both
        ' clear the active cost model and hide the takeoff panel.
        Select Case view.ActiveDocument.Control.Name
            Case "frmPrjUser"
                ActiveClsCostModel = Nothing
                If Me.PayItemTakeoffPanel IsNot Nothing Then
                    Me.PayItemTakeoffPanel.Hide()
                End If
            Case "frmPrjCmo"
                Dim cmo As frmPrjCmo
                cmo = view.ActiveDocument.Control
                ' Refreshes the project before the cost model is made the shared active one, so
                ' the module-level references point at current data.
                cmo.clsCostModel.FillProject()
                ActiveClsCostModel = cmo.clsCostModel
                ActiveCostModel = cmo
                RibbonControl1.SelectedPage = cmo.rpgCostModel
            Case "frmProjectHome"
                Dim prjHome As frmProjectHome
                prjHome = view.ActiveDocument.Control
                ' Re-merges the ribbon for whichever inner tab page the project home currently
                ' shows.
                prjHome.MergeRibbons(prjHome.TabPane1.SelectedPage)
            Case Else
                ActiveClsCostModel = Nothing
                If Me.PayItemTakeoffPanel IsNot Nothing Then
                    Me.PayItemTakeoffPanel.Hide()
                End If
        End Select
    End Sub

    Private Sub tabbedView_BeginFloating(sender As Object, e As DocumentCancelEventArgs) Handles tabbedView.BeginFloating
        ' Gives a floating document a fixed 3D border.
        e.Document.Form.FormBorderStyle = FormBorderStyle.Fixed3D
    End Sub

    Private Sub btnAddressBook_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddressBook.ItemClick
        OpenAddressBook()
    End Sub

    Private Sub btnProjects_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProjects.ItemClick
        Dim strText = e.Item.Caption
        ' The button caption serves as the form key; if CheckForForm returns True, nothing new is
        ' opened.
        If CheckForForm(strText) = True Then Exit Sub

        ' Create Projects page
        Dim frmPrjUser As New frmPrjUser
        OpenForm(frmPrjUser, strText)
    End Sub

    Private Sub btnBluestake_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBluestake.ItemClick
        Dim strText = e.Item.Caption
        If CheckForForm(strText) = True Then Exit Sub

        Dim frmChild As New frmBluestake
        frmChild.formType = "Operations"
        With frmChild
            .Text = strText
            .Tag = strText

            ' Made a non-top-level, borderless form so it can sit as a tab inside the main form's
            ' document manager.
            .TopLevel = False
            .FormBorderStyle = FormBorderStyle.None
            .Show()
        End With

        ' Added through StandardModule.mainForm rather than Me, which reaches the document manager
        ' through the shared reference.
        Dim newAlvariaDocument = StandardModule.mainForm.documentManager.View.AddDocument(frmChild, Nothing)
    End Sub

    Private Sub btnSubmittals_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSubmittals.ItemClick
        Dim strText = e.Item.Caption
        If CheckForForm(strText) = True Then Exit Sub

        Dim frmChild As New frmPrjSubmittals
        frmChild.formType = "Operations"
        With frmChild
            .Text = strText
            .Tag = strText

            .TopLevel = False
            .FormBorderStyle = FormBorderStyle.None
            .Show()
        End With

        Dim newAlvariaDocument = StandardModule.mainForm.documentManager.View.AddDocument(frmChild, Nothing)
    End Sub

    Private Sub btnWorkOrders_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWorkOrders.ItemClick
        Dim strText = e.Item.Caption
        If CheckForForm(strText) = True Then Exit Sub

        ' The wait form covers building the work-order control and is closed at the end of this
        ' handler.
        StartWaitForm("Loading Change Orders", "Loading...")

        Dim frmWo As New frmUserControl
        Dim xucWorkOrders As New xucWorkOrders
        With xucWorkOrders
            .formType = "Operations"
            .Parent = frmWo
            .Dock = DockStyle.Fill
            ' Both filters get "%" instead of a specific project or change order.
            .PrjMaId = "%"
            .changeorder = "%"
            .Show()
        End With
        ' Unlike the Bluestake and Submittals handlers, the host form is added as a document
        ' before its Text and Tag are set.
        Dim newAlvariaDocument = StandardModule.mainForm.documentManager.View.AddDocument(frmWo, Nothing)

        With frmWo
            .Text = strText
            .Tag = strText

            .TopLevel = False
            .FormBorderStyle = FormBorderStyle.None
            .Show()
        End With
        StopWaitForm()
    End Sub
    Private Sub btnInvoices_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInvoices.ItemClick
        OpenInvoices()
    End Sub

    Private Sub btnTimeEntry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTimeEntry.ItemClick
        OpenMyTimeSheets()
    End Sub
    Private Sub btnIssue_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIssue.ItemClick
        SubmitIssue()
    End Sub

    Private Sub btnReleaseNotes_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReleaseNotes.ItemClick
        Try
            Dim strText = e.Item.Caption
            ' Only the duplicate check runs in this handler; an exception it raises is reported
            ' with the message below.
            If CheckForForm(strText) = True Then Exit Sub
        Catch ex As Exception
            XtraMessageBox.Show("Could not load Release Notes, restart application and try again.", "Release Notes")
        End Try
    End Sub

    Private Sub btnGridLayouts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGridLayouts.ItemClick

        Dim strText = e.Item.Caption
        If CheckForForm(strText) = True Then Exit Sub
        Dim frmGridLayouts As New frmGridLayouts
        frmGridLayouts.Text = strText
        OpenForm(frmGridLayouts, e.Item.Caption)
    End Sub

    Private Sub btnMySettings_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMySettings.ItemClick
        Dim strText = e.Item.Caption
        If CheckForForm(strText) = True Then Exit Sub
        Dim frmUserLocalSettings As New frmUserLocalSettings
        ' The settings form gets the current user name, and the document title adds it after the
        ' caption.
        frmUserLocalSettings.UserName = CurUserName
        OpenForm(frmUserLocalSettings, e.Item.Caption & " - " & CurUserName)
    End Sub

    Private Sub btnUsers_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUsers.ItemClick
        Dim strText = e.Item.Caption
        If CheckForForm(strText) = True Then Exit Sub
        ' Create User List page
        Dim frmUserList As New frmAlvariaUserList With {
            .FormType = "Admin"}

        OpenForm(frmUserList, e.Item.Caption)
    End Sub


    Private Sub btnCompanySettings_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCompanySettings.ItemClick
        Dim strText = e.Item.Caption
        If CheckForForm(strText) = True Then Exit Sub

        ' The company settings form is constructed with "Client" as its argument.
        Dim frmCompanySettings As New frmCompanySettings("Client")
        OpenForm(frmCompanySettings, e.Item.Caption)
    End Sub

    Private Sub btnPrjStatus_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjStatus.ItemClick
        Dim strText = e.Item.Caption
        If CheckForForm(strText) = True Then Exit Sub

        Dim frmPrjStatus As New frmPrjStatus
        OpenForm(frmPrjStatus, e.Item.Caption)
    End Sub


    Private Sub btnPrjFolders_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjFolders.ItemClick
        Dim strText = e.Item.Caption
        If CheckForForm(strText) = True Then Exit Sub

        Dim frmPrjFolders As New frmPrjFoldersStructure
        OpenForm(frmPrjFolders, e.Item.Caption)
    End Sub

    Private Sub btnPrjTypes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjTypes.ItemClick
        Dim strText = e.Item.Caption
        If CheckForForm(strText) = True Then Exit Sub

        Dim frmPrjType As New frmPrjType
        OpenForm(frmPrjType, e.Item.Caption)
    End Sub

End Class
