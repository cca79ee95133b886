' Reads the dashboard list from the MySQL dashboard table into a shared DataTable and binds it to
' a grid lookup editor. A chosen row is then turned into a visible dashboard. The row's DocumentId
' picks a blob row through parDocBlobId and dtDocBlob, and the blob bytes are loaded as dashboard
' XML. The result goes either into a Dashboard shown on a new frmDashboard tab in the main form's
' document manager, or straight into a DashboardViewer. LoadDashboard finds rows in dtDashboard by
' key, so LoadDashboards must fill it first.
Imports System.Data.OleDb
Imports System.IO
Imports DevExpress.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit.Import.Doc
Imports MySqlConnector
Imports MySqlX.XDevAPI.Common
Imports CaltaBex.modPrirolio
Imports devart_mysql
Imports System
Imports System.Data
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.DashboardCommon
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraRichEdit
Imports Prirolio.Win_Dashboards
Imports DevExpress.XtraEditors.Repository
Module modDashboards
    ''' <summary>
    ''' Shared across calls; its column count doubles as the flag that the first load has already
    ''' happened.
    ''' </summary>
    Public dtDashboard As New DataTable
    Public taDashboard As New MySqlDataAdapter
    Public rilDashboard As New RepositoryItemGridLookUpEdit
    Public Sub LoadDashboards()
        ' On the first call there are no columns yet, so the adapter is built from the SELECT
        ' query. Later calls clear the rows and refill through the same adapter, keeping the
        ' columns and the lookup binding.
        If dtDashboard.Columns.Count = 0 Then
            Dim SQLs As String
            SQLs = "SELECT * FROM dashboard"
            Using cn As New MySqlConnection(csPrirolio)
                cn.Open()
                Dim cmd As New MySqlCommand(SQLs, cn)
                LoadDataTableCmd(taDashboard, cmd, dtDashboard, True)
            End Using
        Else
            dtDashboard.Clear()
            FillDatatable(dtDashboard, taDashboard, False)
        End If

        With rilDashboard
            .DataSource = dtDashboard
            .ValueMember = "DashboardId"
            .DisplayMember = "DashboardDesc"
            ' The description column is set visible and captioned after the default lookup setup
            ' runs, so these two settings are the ones that take effect.
            DefaultRepGridItemLookup(rilDashboard, False)

            .View.Columns("DashboardDesc").Visible = True
            .View.Columns("DashboardDesc").Caption = "Dashboard"
        End With
    End Sub
    Public Sub LoadDashboard(ByVal DashboardId As Integer, ByVal Dashboard As Dashboard, ByRef DashboardLoaded As Boolean)
        Try
            ' Find searches by the table's primary key. An unknown id gives Nothing, and reading
            ' dr then throws into the Catch, which shows the same message.
            Dim dr As DataRow = dtDashboard.Rows.Find(DashboardId)
            If IsDBNull(dr("DocumentId")) Then
                StopWaitForm()
                XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Load Report")
                Exit Sub
            Else
                Dim DocumentId As Integer = dr("DocumentId")
                ' parDocBlobId drives taDocBlob's fill, so it must be set before FillDatatable.
                ' Only the first returned row is used, and an empty result throws into the Catch.
                parDocBlobId.Value = DocumentId
                FillDatatable(dtDocBlob, taDocBlob, True)
                Dim drb As DataRow = dtDocBlob.Rows(0)
                Dim buffer As Byte() = drb("DocMaBlob")
                Dim memStream As New MemoryStream(buffer)
                memStream.Position = 0
                Dashboard.LoadFromXml(memStream)
                ' DashboardLoaded is ByRef and stays unchanged on any failure, which tells the
                ' caller not to open a tab.
                DashboardLoaded = True
            End If
        Catch ex As Exception
            StopWaitForm()
            XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Load Report")
        End Try
    End Sub

    Public Sub LoadDashboardFromDatabase(ByVal dr As DataRow)
        StartWaitForm("Loading Dashboard", "Loading...")
        Try
            If IsDBNull(dr("DocumentId")) Then
                StopWaitForm()
                XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Load Report")
                Exit Sub
            Else
                Dim NewDashboard As New DevExpress.DashboardCommon.Dashboard
                Dim DashboardLoaded As Boolean = False
                ' LoadDashboard shows its own error message, so this method only checks the flag.
                LoadDashboard(dr("DashboardId"), NewDashboard, DashboardLoaded)
                If DashboardLoaded Then
                    Dim newDashboardWorkspace As New frmDashboard(dr("DashboardDataSource"))
                    Dim activeDocument As DevExpress.XtraBars.Docking2010.Views.BaseDocument
                    With newDashboardWorkspace
                        .PrirolioDashboard = NewDashboard
                        .Text = dr("DashboardDesc")
                        .Tag = dr("DashboardDesc")
                        ' Turning off TopLevel and the border lets the form be hosted inside the
                        ' document manager as a tab instead of a separate window.
                        .TopLevel = False
                        .FormBorderStyle = FormBorderStyle.None
                        .Show()
                    End With
                    activeDocument = mainForm.documentManager.View.AddDocument(newDashboardWorkspace)
                    mainForm.documentManager.View.ActivateDocument(newDashboardWorkspace)
                    ' The new form is recorded as the active document for code in modAdmin.
                    modAdmin.activeDocument = newDashboardWorkspace

                End If
            End If
        Catch ex As Exception
            StopWaitForm()
            XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Load Report")
        End Try

    End Sub
    ''' <summary>
    ''' Uses the same blob lookup as LoadDashboard but loads the stream straight into the given
    ''' viewer, and does not touch the wait form.
    ''' </summary>
    Public Sub LoadDashboardViewerFromDatabase(ByVal dr As DataRow, ByVal dbv As DashboardViewer)
        Try
            If IsDBNull(dr("DocumentId")) Then
                XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Load Report")
                Exit Sub
            Else
                Dim DocumentId As Integer = dr("DocumentId")
                parDocBlobId.Value = DocumentId
                FillDatatable(dtDocBlob, taDocBlob, True)
                Dim drb As DataRow = dtDocBlob.Rows(0)
                Dim buffer As Byte()
                buffer = drb("DocMaBlob")
                Dim memStream As New MemoryStream(buffer)
                dbv.LoadDashboard(memStream)
            End If
        Catch ex As Exception
            XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Load Report")

        End Try
    End Sub
    ''' <summary>
    ''' The tab name is built from the resource description; CheckForForm uses it so the same
    ''' resource's history is not opened twice.
    ''' </summary>
    Public Sub ResourceQuoteHistory(ByVal ResId As Integer)
        Dim dr As DataRow = dtResourceLibrary.Rows.Find(ResId)
        Dim ReportName As String = dr("CmoResLiDe")
        Dim TabName As String = "Resource History - " & ReportName

        'Is the Tab open
        If CheckForForm(TabName) = True Then Exit Sub

        Dim PrirolioDashboard As New Prirolio.Win_Dashboards.ResourceQuoteHistory
        ' The start date is today minus three years; run on 15 March, it gives 15 March three
        ' years earlier, and a 29 February start becomes 28 February.
        Dim DateFrom As DateTime = DateTime.Today.AddYears(-3)

        PrirolioDashboard.Parameters("parResource").Value = ResId
        PrirolioDashboard.Parameters("parDateFrom").Value = DateFrom

        Dim newDashboardWorkspace As New frmDashboard(1)
        Dim activeDocument As DevExpress.XtraBars.Docking2010.Views.BaseDocument
        ' Errors while showing or adding the tab are swallowed, so StopWaitForm still runs either
        ' way.
        Try
            With newDashboardWorkspace
                .Text = TabName
                .MdiParent = mainForm
                .PrirolioDashboard = PrirolioDashboard

                .Show()
            End With
            activeDocument = mainForm.documentManager.View.AddDocument(newDashboardWorkspace)
        Catch ex As Exception
        End Try
        StopWaitForm()

    End Sub
End Module
