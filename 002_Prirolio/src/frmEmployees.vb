' Shows the contacts flagged for resource tracking as employees, with their pay log rows as
' children, and saves every edit back to MySQL. Load fills both tables into the shared
' DS_CompanyData, links them on AddCoCnId, sets new-row defaults and lookup editors, and routes
' row commits and deletions in both grids to UpdateGrid. Pay log cell edits either copy a
' resource's base rate or push the supervisor onto the parent contact. The Add Pay Change button
' appends a pay log row for the focused employee from a resource chosen in a dialog.
Imports MySqlConnector
Imports CaltaBex
Public Class frmEmployees

    ' Shared, as the pay log they relate to in DS_CompanyData: a second opening refills them.
    Shared dtEmpSetup As New DataTable
    Shared taEmpSetup As New MySqlDataAdapter
    ''' <summary>
    ''' Points at the same repository item as rilResLibCodeDesc, so the type filter set in Load
    ''' applies wherever that item is used.
    ''' </summary>
    Dim rilLabor As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit

    Private Sub frmEmployees_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SetupResourceLibrary()

        ' Contacts: the employees are the contacts tracked as resources
        devart_mysql.LoadData(DS_CompanyData, dtEmpSetup, taEmpSetup, "SELECT * FROM addcocn WHERE ResourceTracking = 1", "empsetup", True)

        'HrPayLog
        Dim qry = "SELECT * FROM hrpaylog"
        devart_mysql.LoadData(DS_CompanyData, dtHrPayLog, taHrPayLog, qry, "hrpaylog", True)

        ' Relationships
        If Not DS_CompanyData.Relations.Contains("hrpaylog") Then
            Dim colHrPayLog As DataRelation = New DataRelation("hrpaylog", dtEmpSetup.Columns("AddCoCnId"), dtHrPayLog.Columns("AddCoCnId"))
            DS_CompanyData.Relations.Add(colHrPayLog)
        End If

        ' Contacts
        grcEmployees.DataSource = dtEmpSetup

        'HrPayLog
        dtHrPayLog.Columns(colHrPayLogStatus.FieldName).DefaultValue = 1
        ' New pay log rows start with zero rates and status and type 1 unless something else sets
        ' them.
        dtHrPayLog.Columns(colHrPayLogRate.FieldName).DefaultValue = 0
        dtHrPayLog.Columns(colResourceRate.FieldName).DefaultValue = 0
        dtHrPayLog.Columns("HrPayLogType").DefaultValue = 1

        With dgvEmployees
            ' Both grids share these handlers, so any committed or deleted row in either grid
            ' saves both tables at once.
            AddHandler .KeyDown, AddressOf modGridView.devGridDeleteKey
            AddHandler .RowDeleted, AddressOf UpdateGrid
            AddHandler .RowUpdated, AddressOf UpdateGrid
        End With

        With dgvHrPayLog
            AddHandler .KeyDown, AddressOf modGridView.devGridDeleteKey
            AddHandler .RowDeleted, AddressOf UpdateGrid
            AddHandler .RowUpdated, AddressOf UpdateGrid
        End With

        rilLabor = rilResLibCodeDesc
        rilLabor.View.ActiveFilterString = "[CmoResLiTy]=100"
        colResourceId.ColumnEdit = rilLabor

        modPrirolio.SetupEntity(18, modHR.dtPayHistStatus, modHR.taPayHistStatus, modHR.rilPayHistoryStatus, "")
        colHrPayLogStatus.ColumnEdit = modHR.rilPayHistoryStatus

        colHrPayLogSupv.ColumnEdit = rilEmployees

    End Sub


    ''' <summary>
    ''' Saves contacts first, then the pay log, then contacts again; callers rely on this to persist
    ''' both tables after any change.
    ''' </summary>
    Private Sub UpdateGrid()

        UpdateDatatable(dtEmpSetup, taEmpSetup, "")
        UpdateDatatable(dtHrPayLog, taHrPayLog, "")
        UpdateDatatable(dtEmpSetup, taEmpSetup, "")

    End Sub

    Private Sub dgvHrPayLog_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvHrPayLog.InitNewRow

    End Sub

    Private Sub dgvHrPayLog_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvHrPayLog.CellValueChanged

        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = sender

        Select Case e.Column.Name

            ' Only a value of 1 copies the resource's base rate into the pay rate; e.g. with base
            ' rate 25.00 the rate becomes 25.00, while any other value leaves the rate unchanged.
            Case colResourceRate.Name

                Dim intResourceId As Integer = gv.GetRowCellValue(e.RowHandle, colResourceId)
                Dim drResource As DataRow = dtResourceLibrary.Rows.Find(intResourceId)
                If e.Value = 1 Then
                    Dim decBaseRate As Decimal = drResource.Item("CmoResLiBr")
                    gv.SetRowCellValue(e.RowHandle, colHrPayLogRate, decBaseRate)
                End If


            ' The supervisor is stored on the parent contact through the hrpaylog relation;
            ' UpdateCurrentRow commits the row, which raises RowUpdated and so runs UpdateGrid.
            Case colHrPayLogSupv.Name

                Dim drCustomer As DataRow = gv.GetDataRow(e.RowHandle)
                Dim drContact As DataRow = drCustomer.GetParentRow("hrpaylog")
                drContact("AddCnSupv") = e.Value
                gv.UpdateCurrentRow()

        End Select


    End Sub


    Sub AddPayRateChange()

        ' The employee is taken from the focused row before the dialog opens.
        Dim intCnId As Integer = dgvEmployees.GetFocusedRowCellValue(colAddCoCnId)

        Dim drResource As DataRow

        Using dia As New diaSelectResources
            dia.formType = "Select"
            dia.ShowDialog()
            ' A cancelled dialog adds nothing.
            If dia.DialogResult = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
            drResource = dia.dgvSelectResources.GetFocusedDataRow()
        End Using

        If IsNothing(drResource) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Valid Resource not selected, try again.", "Add Pay Rate Change")
            Exit Sub
        End If

        Dim drPayLog As DataRow = dtHrPayLog.NewRow
        Dim intNewId As Integer = MySqlConnections.GetMaxValue(dtHrPayLog.TableName, colHrPayLogId.FieldName, 10000)
        drPayLog(colHrPayLogId.FieldName) = intNewId

        ' Only the id, resource, rate and contact are set here; status and type come from the
        ' column defaults set in Load.
        drPayLog(colResourceId.FieldName) = drResource("CmoResLiUi")
        drPayLog(colHrPayLogRate.FieldName) = drResource("CmoResLiBr")

        drPayLog("AddCoCnId") = intCnId

        ' The new row is saved at once rather than waiting for a grid commit.
        dtHrPayLog.Rows.Add(drPayLog)
        UpdateGrid()

    End Sub

    Private Sub btnAddPayChange_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddPayChange.ItemClick

        AddPayRateChange()

    End Sub

End Class
