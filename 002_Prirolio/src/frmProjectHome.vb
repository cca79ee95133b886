''' <summary>
''' Shows one project record and its related work areas on tabbed pages. On load, the project row is
''' read from prjma by ProjectId into dtProjectHome. Its description and directory are then derived
''' from that row. Each tab's user control is created from those values and docked into its page.
''' Grid edits and deletes are written back through the same table and adapter. Switching tabs
''' rebuilds the main form's merged ribbon from this form's ribbon plus the selected tab's own
''' ribbon, and the dashboard tab appears only for users who have a dashboard assigned.
''' </summary>
Public Class frmProjectHome
    ''' <summary>
    ''' Holds the single project row; both detail grids bind to it, and UpdateProject saves its
    ''' pending changes.
    ''' </summary>
    Public dtProjectHome As New DataTable
    ''' <summary>
    ''' The same adapter instance that fills dtProjectHome is later handed to UpdateDatatable to
    ''' write changes back.
    ''' </summary>
    Public taProjectHome As New MySqlConnector.MySqlDataAdapter
    Public drProject As DataRow
    ''' <summary>
    ''' Must be set before the form loads, because Load concatenates it into the prjma query and
    ''' every tab control and the dashboard parameter receive it.
    ''' </summary>
    Public ProjectId As Integer
    Public ProjectDesc As String
    Public ProjectDirectory As String

    ''' <summary>
    ''' Lets the first SelectedPageChanged skip ribbon merging; every later page change merges.
    ''' </summary>
    Private InitialLoad As Boolean = True

    'Usercontrol Variables
    Public RFI As xucRFI
    Public Contacts As xucPrjSetup
    Public Credentials As xucItServices
    Public Billing As xucInvoices
    Public Directory As xucFileDirectory
    Public Submittals As xucSubmittals
    Public Phases As xucPhases
    Public DigNotices As xucDigNotices

#Region "Home"

#Region "Home Ribbon"
    Private Sub btnCostModel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostModel.ItemClick
        OpenCostModel(ProjectId, 0, 0)
    End Sub

    Private Sub btnAddContacts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddContacts.ItemClick
        AddPrjContacts(ProjectId)
    End Sub
#End Region

#End Region


#Region "Home Form Functions"
    '============================================================
    '======  ROUTINE TO UPDATE PRJMA TABLE
    '======  MODIFIED: 7/14/16
    '============================================================
    Private Sub UpdateProject()
        ' Called after a details grid row is updated or deleted, so each grid edit is saved
        ' immediately rather than on close.
        UpdateDatatable(dtProjectHome, taProjectHome, "")
    End Sub

    Private Sub frmProjectHome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Get Project Record
        LoadDataTable(dtProjectHome, taProjectHome, "SELECT * FROM prjma WHERE PrjMaId=" & ProjectId)
        ' Rows(0) raises when the query matched nothing, so a missing project stops the load with
        ' a message naming the requested id.
        Try
            drProject = dtProjectHome.Rows(0)
        Catch ex As Exception
            Throw New InvalidOperationException("Project record " & ProjectId & " was not found.", ex)
        End Try

        'Set Project Description
        ProjectDesc = drProject("PrjMaDe")

        'Get Project Directory
        ProjectDirectory = GetPrjDirectory(drProject)

        'Load Project Form
        LoadProjectInfo()

        ' A DBNull ProjectHomeDashboard on the current user's row hides the dashboard tab; any
        ' other value is used as a dashboard key.
        Dim uHomeDash As Object = drUser("ProjectHomeDashboard")
        If IsDBNull(uHomeDash) Then
            ' if the user doesn't have a dash board set up
            '   don't show the Dashboard tab
            '   set the project details as the visible tab
            tnpDashboard.Enabled = False
            tnpDashboard.Visible = False
            ' With the dashboard tab hidden, the details page is selected so the form does not
            ' open on a hidden page.
            TabPane1.SelectedPage = tnpProjectDetails
        Else
            'Load Dashboards
            StartWaitForm("Loading Dashboard", "Loading...")
            Dim DashId As Integer = drUser("ProjectHomeDashboard")
            ' Rows.Find looks the id up by dtDashboard's primary key and returns Nothing when no
            ' dashboard has that key.
            Dim drDash As DataRow = dtDashboard.Rows.Find(DashId)
            LoadDashboardViewerFromDatabase(drDash, dbvProjectHome)
            StopWaitForm()
        End If
        'Load Contacts
        LoadContacts()

        'Load Billing
        LoadBilling()

        'Load Phases
        LoadProjectTasks()

        'Load Project Directory
        LoadProjectDirectory()

        'Load Submittals
        LoadSubmittals()

        'Load Dig Notices
        LoadDigNotices()

        'Load Credentials
        LoadCredentials()

        'Load RFI
        LoadRFI()

        'Close Dialog
        StopWaitForm()
    End Sub

    Private Sub LoadDigNotices()
        DigNotices = New xucDigNotices()
        With DigNotices
            ' The Tag joins the control's Name with the project id, giving each project's control
            ' a tag unique to that project.
            .Tag = .Name & ProjectId
            .PrjMaId = ProjectId
            .prjDesc = ProjectDesc
            .Parent = tnpDigNotices
            .Dock = DockStyle.Fill
            .Show()
        End With
    End Sub

    Private Sub LoadPhases()
        Phases = New xucPhases()
        With Phases
            .Tag = .Name & ProjectId
            .curProject = ProjectId
            .Parent = tnpPhases
            .Dock = DockStyle.Fill
            .Show()
        End With
    End Sub

    Private Sub LoadSubmittals()
        Submittals = New xucSubmittals()
        With Submittals
            .Tag = .Name & ProjectId
            .PrjMaId = ProjectId
            .prjDesc = ProjectDesc
            .Parent = tnpSubmittals
            .Dock = DockStyle.Fill
            .prjDirectory = ProjectDirectory
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' The file browser is rooted at the directory computed from the project row.
    ''' </summary>
    Private Sub LoadProjectDirectory()
        Directory = New xucFileDirectory()
        With Directory
            .Tag = .Name & ProjectId
            .prjNu = ProjectId
            .Parent = tnpDirectory
            .Dock = DockStyle.Fill
            .filepath = ProjectDirectory
            .Show()
        End With
    End Sub


    Private Sub LoadProjectTasks()

    End Sub

    Private Sub LoadBilling()
        ' Billing is built in "Project" mode with prjInvoices set to 1 and receives the whole
        ' project row rather than just its id.
        Billing = New xucInvoices("Project")
        With Billing
            .Tag = .Name & ProjectId
            .prjInvoices = 1
            .projectId = ProjectId
            .drPrj = drProject
            .Parent = tnpBilling
            .Dock = DockStyle.Fill
            .Show()
        End With
    End Sub

    Private Sub LoadRFI()
        RFI = New xucRFI()
        With RFI
            .Parent = tnpRfi
            .Dock = DockStyle.Fill
            .PrjMaId = ProjectId
            .prjDesc = ProjectDesc
            .prjDirectory = ProjectDirectory
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' The details grid and the cost summary grid share dtProjectHome, so an edit in one shows in
    ''' the other without a reload.
    ''' </summary>
    Private Sub LoadProjectInfo()
        'POPULATE GRIDS ON TAB 1
        grcProjectDetails.DataSource = dtProjectHome

        'APPLY EDITORS TO APPROPRIATE COLUMNS
        colPrjMaContract.ColumnEdit = rilAddCompany
        colPrjMaOwn.ColumnEdit = rilAddCompany
        colPrjMaEstId.ColumnEdit = rilAddUsers
        colPrjMaPrjManId.ColumnEdit = rilAddUsers
        colPrjStPhId.ColumnEdit = gluPrjStPh


        grcProjectCostSummary.DataSource = dtProjectHome
    End Sub

    Private Sub dgvProjects_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvProjectDetails.RowDeleted
        'UPDATE PROJECTS
        UpdateProject()

    End Sub

    Private Sub dgvProjects_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvProjectDetails.RowUpdated
        'UPDATE PROJECTS
        Dim drCurrent As DataRow = dgvProjectDetails.GetFocusedDataRow()
        AlvariaMoByValuesDataRow(drCurrent)
        UpdateProject()
    End Sub

    Private Sub LoadContacts()
        Contacts = New xucPrjSetup
        With Contacts
            .prjDirectory = ProjectDirectory
            .ProjectId = ProjectId
            .prjDesc = ProjectDesc
            .Parent = tnpContacts
            .Dock = DockStyle.Fill
            .Show()
        End With
    End Sub

    Private Sub LoadCredentials()
        ' Unlike the other tab controls, this one takes the project id in its constructor and also
        ' gets the full project row.
        Credentials = New xucItServices(ProjectId)
        With Credentials
            .Tag = .Name & ProjectId
            .dr_PrjInfo = drProject
            .Parent = tnpCredentials
            .Dock = DockStyle.Fill
            .Show()
        End With
    End Sub

    '===========================================================
    '=======  REMODEL THE DASHBOARD CONNECTION
    '=======================================================
    Private Sub dbvProjectHome_ConfigureDataConnection(sender As Object, e As DevExpress.DashboardCommon.DashboardConfigureDataConnectionEventArgs) Handles dbvProjectHome.ConfigureDataConnection

        ' Points every dashboard data source at the current company server, port and instance with
        ' the company database login. This assumes the parameters are MySqlConnectionParameters;
        ' any other type fails the assignment with InvalidCastException.
        Dim SQLCon As DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters
        SQLCon = e.ConnectionParameters
        SQLCon.ServerName = curCompanyServer
        SQLCon.PortNumber = curInstancePort
        SQLCon.DatabaseName = curInstance
        With SQLCon
            .UserName = CompanyDbUser
            .Password = CompanyDbUserPw
        End With

    End Sub

    '===============================================================================
    '=========  SET THE DASHBOARD STATE
    '===============================================================================
    Private Sub dbvProjectHome_SetInitialDashboardState(sender As Object, e As DevExpress.DashboardWin.SetInitialDashboardStateEventArgs) Handles dbvProjectHome.SetInitialDashboardState

        ' Starts the dashboard with its parProjectId parameter equal to this form's ProjectId, so
        ' one stored dashboard serves any project.
        Dim ProjectDashboardState As New DevExpress.DashboardCommon.DashboardState
        Dim ProjectIdParameterState As New DevExpress.DashboardCommon.DashboardParameterState
        ProjectIdParameterState.Name = "parProjectId"
        ProjectIdParameterState.Value = ProjectId
        ProjectDashboardState.Parameters.Add(ProjectIdParameterState)
        e.InitialState = ProjectDashboardState
    End Sub
#End Region

    Private Sub tnpDashboard_Enter(sender As Object, e As EventArgs) Handles tnpDashboard.Enter

    End Sub

    ''' <summary>
    ''' Merges into this form's own ribbon, not the main form's; UnmergeChildRibbon removes whatever
    ''' was merged here.
    ''' </summary>
    Public Sub MergeChildRibbon(childRibbon As DevExpress.XtraBars.Ribbon.RibbonControl)
        Me.Ribbon.MergeRibbon(childRibbon)
    End Sub
    Public Sub UnmergeChildRibbon()
        Me.Ribbon.UnMergeRibbon()
    End Sub

    Private Sub TabPane1_SelectedPageChanged(sender As Object, e As DevExpress.XtraBars.Navigation.SelectedPageChangedEventArgs) Handles TabPane1.SelectedPageChanged
        ' The first page change skips MergeRibbons; every later change rebuilds the main ribbon
        ' before the caption check below.
        If (InitialLoad) Then
            InitialLoad = False
        Else
            MergeRibbons(e.Page)
        End If
        ' Pages are told apart by caption, so two pages with the same caption would take the first
        ' matching branch.
        Select Case e.Page.Caption
            Case tnpRfi.Caption

            Case tnpDashboard.Caption
                Dim uHomeDash As Object = drUser("ProjectHomeDashboard")
                If IsDBNull(uHomeDash) Then
                    Return
                End If
                ' ReloadData runs only once a dashboard has been loaded, which happens only for
                ' users with a dashboard assigned.
                If IsNothing(dbvProjectHome.Dashboard) Then

                Else
                    dbvProjectHome.ReloadData()
                End If
        End Select
    End Sub

    Public Sub MergeRibbons(tnp As DevExpress.XtraBars.Navigation.TabNavigationPage)

        ' Unmerging first clears the previous tab's ribbon, then this form's ribbon goes back in,
        ' so at most one tab ribbon is merged at a time. The details page and the dashboard page
        ' add nothing beyond this form's ribbon.
        mainForm.Ribbon.UnMergeRibbon()
        mainForm.Ribbon.MergeRibbon(Me.Ribbon)
        Select Case tnp.Caption
            Case tnpRfi.Caption
                ' These branches read the tab controls created during Load, so this must not run
                ' before Load has built them.
                mainForm.Ribbon.MergeRibbon(RFI.ribPrjRfi)
            Case tnpDashboard.Caption
                Dim uHomeDash As Object = drUser("ProjectHomeDashboard")
                If IsDBNull(uHomeDash) Then
                    Return
                End If
            Case tnpContacts.Caption
                mainForm.Ribbon.MergeRibbon(Contacts.ribPrjSetup)
            Case tnpBilling.Caption
                mainForm.Ribbon.MergeRibbon(Billing.ribInvoices)
            Case tnpDirectory.Caption
                mainForm.Ribbon.MergeRibbon(Directory.RibbonControl)
            Case tnpDigNotices.Caption
                mainForm.Ribbon.MergeRibbon(DigNotices.RibbonControl)
            Case tnpSubmittals.Caption
                mainForm.Ribbon.MergeRibbon(Submittals.RibbonControl)
            Case tnpCredentials.Caption
                mainForm.Ribbon.MergeRibbon(Credentials.ribItServices)
        End Select
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        ' Refresh reloads dashboard data only when a dashboard is loaded; otherwise the click does
        ' nothing.
        If IsNothing(dbvProjectHome.Dashboard) Then

        Else
            dbvProjectHome.ReloadData()
        End If
    End Sub
End Class
