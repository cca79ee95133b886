' Keeps a list of import definitions and their field mappings from MySQL in grids, and uses the
' chosen definition to pull data from SQL Server into a preview grid. Selecting the "Import Data"
' ribbon page reads the connection string and SQL from the focused import-map row into shared
' fields. The import button then runs that SQL. So that page must be selected before the button is
' clicked.
Imports Prirolio.bidcrm
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.Data.Utils
Imports DevExpress.Dashboard

Public Class frmImport

    '===
    'Variables za import
    '===

    Public dcImport As SqlClient.SqlConnection
    ''' <summary>
    ''' Set only when the "Import Data" ribbon page is selected, from the focused import-map row.
    ''' </summary>
    Public sqlImport As String

    Dim dsImport As New DataSet
    Dim dtImportMap As New DataTable
    Dim taImportMap As New MySqlConnector.MySqlDataAdapter

    Dim dtImportFields As New DataTable
    Dim taImportFields As New MySqlConnector.MySqlDataAdapter

    Dim dtImportData As DataTable

    Private Sub RibbonControl_SelectedPageChanged(sender As Object, e As EventArgs) Handles RibbonControl.SelectedPageChanged

        Select Case RibbonControl.SelectedPage.Text

            Case "Field Mapping"
                nfmBoltsData.SelectedPage = npgFieldMapping

            Case "Import Data"
                nfmBoltsData.SelectedPage = npgImportData

                ' Values are taken at the moment the page is selected, so moving focus afterwards
                ' does not change what is imported until the page is selected again.
                Dim connectionString As String = CStr(dgvImportMap.GetFocusedRowCellValue("ImportConnectionString"))
                sqlImport = CStr(dgvImportMap.GetFocusedRowCellValue("ImportMapFromSql"))
                dcImport = New SqlClient.SqlConnection(connectionString)
            Case "Import Procedures"
                nfmBoltsData.SelectedPage = npgImportProcedures
        End Select

    End Sub

    Private Sub btnImportData_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportData.ItemClick

        StartWaitForm("Prirolio", "Loading...")
        Try

        Dim dataset As New DataSet
        Dim dataTable As New DataTable
        Dim dataAdapter As New SqlClient.SqlDataAdapter(sqlImport, dcImport)
        Dim sqlCommandBuilder As New SqlClient.SqlCommandBuilder(dataAdapter)

        ' Loading the schema first gives the table its columns, types and key from the source
        ' query before the rows are filled in.
        dataAdapter.FillSchema(dataTable, SchemaType.Source)
        dataAdapter.Fill(dataTable)

        dtImportData = dataTable
        grcImportData.DataSource = dtImportData

        Finally
            ' Runs in Finally so the wait form closes even when the connection or query fails.
            StopWaitForm()
        End Try

    End Sub

    Private Sub frmImport_Load(sender As Object, e As EventArgs) Handles Me.Load

        'Učitavanje podataka za importmap i importmapfields
        devart_mysql.LoadData(dsImport, dtImportMap, taImportMap, "SELECT * FROM importmap", "importmap", True)
        devart_mysql.LoadData(dsImport, dtImportFields, taImportFields, "SELECT * FROM importmapfields", "importmapfields", True)

        grcImportMap.DataSource = dtImportMap
        grcImportFields.DataSource = dtImportFields
        ' dtImportData is still Nothing at load, so this grid stays empty until data is imported.
        grcImportData.DataSource = dtImportData

    End Sub
End Class
