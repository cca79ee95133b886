' Shows a dashboard in a DevExpress viewer and keeps its data current. The caller must set
' PrirolioDashboard before the viewer loads, and passes a data source type to the constructor.
' When that type is 1, each data connection is pointed at the current company's MySQL server and
' credentials. Data reloads from the refresh button and on each activation after the first.
' Double-clicking an item whose name starts with "prj" opens the cost model for the project in its
' data.
Imports DevExpress.DashboardWin.Native
Imports DevExpress.XtraEditors
Imports DevExpress.DashboardCommon
Imports DevExpress.DataAccess.Sql
Imports MySqlConnector.MySqlDbType

Public Class frmDashboard
    Public fileNamePath As String = ""
    ''' <summary>
    ''' A value of 1 rewrites the MySQL connection parameters; any other value leaves the connection
    ''' as the dashboard defines it.
    ''' </summary>
    Private dbvType As Integer
    Public PrirolioDashboard As Dashboard
    ''' <summary>
    ''' Tells the first activation, which follows loading with fresh data, apart from later ones.
    ''' </summary>
    Private formLoaded As Boolean = False

    Sub New(ByVal dabDataSourceType As Integer)

        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        dbvType = dabDataSourceType
    End Sub

    Private Sub dbvMaster_Load(sender As Object, e As EventArgs) Handles dbvMaster.Load
        bidcrm.StartWaitForm("Loading Dashboard", "Loading...")

        ' PrirolioDashboard must be assigned before the viewer loads.
        dbvMaster.Dashboard = PrirolioDashboard
        RibbonControl1.Minimized = True
        bidcrm.StopWaitForm()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        dbvMaster.ReloadData()
    End Sub

    Private Sub dbvMaster_ConfigureDataConnection(sender As Object, e As DevExpress.DashboardCommon.DashboardConfigureDataConnectionEventArgs) Handles dbvMaster.ConfigureDataConnection
        If (dbvType = 1) Then
            ' The cast assumes a MySQL connection whenever dbvType is 1; other parameter types
            ' throw here.
            Dim parameters As DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters = DirectCast(DirectCast(e, ConfigureDataConnectionEventArgs).ConnectionParameters, DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters)
            parameters.ServerName = curCompanyServer
            ' CInt throws if the stored port text is not numeric.
            parameters.PortNumber = CInt(curInstancePort)
            parameters.DatabaseName = curInstance
            With parameters
                .UserName = CompanyDbUser
                .Password = CompanyDbUserPw
            End With
        Else

        End If
    End Sub

    Private Sub btnRefreshData_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefreshData.ItemClick
        ReloadDashboardData()
    End Sub

    Private Sub dbvMaster_DashboardItemControlCreated(sender As Object, e As DevExpress.DashboardWin.DashboardItemControlEventArgs) Handles dbvMaster.DashboardItemControlCreated
        If e.PivotGridControl IsNot Nothing Then
            ' Optimize column width to fit content.
            e.PivotGridControl.BestFit()
        End If
    End Sub
    Private Sub dbvMaster_DashboardItemControlUpdated(ByVal sender As Object, ByVal e As DevExpress.DashboardWin.DashboardItemControlEventArgs) Handles dbvMaster.DashboardItemControlUpdated
        If e.PivotGridControl IsNot Nothing Then
            ' Optimize column width to fit content.
            e.PivotGridControl.BestFit()
        End If
    End Sub

    Private Sub dbvMaster_DashboardItemDoubleClick(sender As Object, e As DevExpress.DashboardWin.DashboardItemMouseActionEventArgs) Handles dbvMaster.DashboardItemDoubleClick
        Try
            ' Only items whose name starts with lowercase "prj" open a cost model; a name shorter
            ' than three characters throws here and is reported below.
            Dim dabType As String = e.DashboardItemName.Substring(0, 3)
            Select Case dabType
                Case "prj"
                    'Get Underlying Data
                    Dim srcDdr As DevExpress.DashboardCommon.DashboardUnderlyingDataSet = e.GetUnderlyingData()
                    ' Only the first underlying row is read, so the item's data must expose a
                    ' PrjMaId column; empty data throws and is reported below.
                    Dim strTest As String = CStr(srcDdr(0)("PrjMaId"))
                    OpenCostModel(CInt(strTest), 0, 0)
            End Select
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnExport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportPdf.ItemClick
        ' Only the first dashboard item is exported, to a relative file name under the current
        ' working directory.
        dbvMaster.ExportDashboardItemToPdf(dbvMaster.Dashboard.Items(0).Name, "DashboardExport.pdf")
    End Sub

    Private Sub frmDashboard_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Skipping the reload on the first activation avoids fetching the data twice right after
        ' the form opens.
        If formLoaded Then
            ReloadDashboardData()
        Else
            formLoaded = True
        End If
    End Sub

    ''' <summary>
    ''' Used by both the refresh button and activation. The wait form is closed after the Try block,
    ''' so it closes whether or not the reload fails.
    ''' </summary>
    Private Sub ReloadDashboardData()
        bidcrm.StartWaitForm("Refreshing Dashboard Data", "Loading...")
        Try
            dbvMaster.ReloadData()
        Catch ex As Exception
            ' The activation that follows closing the message only sets the flag again.
            formLoaded = False
            XtraMessageBox.Show(ex.Message)
        End Try
        bidcrm.StopWaitForm()

    End Sub
End Class
