' Loads instance-level and project-level settings into two grids and writes each grid's committed
' row edits back through that grid's adapter. The attribute grid picks a cell editor for each
' value from the row's data type or setting id. OK and Cancel set the dialog result and then close
' the form.
Imports MySqlConnector
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports CaltaBex

Public Class frmCompanySettings
    Public dsCompanies As New DataSet
    Public dtCompanies As New DataTable
    Public taCompanies As New MySqlDataAdapter

    Public Sub New(newFormType As String)
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If dtInstanceSettings.Columns.Count = 0 Then
            ' A columnless instance table counts as never loaded, so both tables are built from
            ' their SQL. Otherwise both tables are only refilled, which means the project table's
            ' state is inferred from the instance table alone.
            LoadDataTable(dtInstanceSettings, taInstanceSettings, sqlInstanceSettings, True)
            LoadDataTable(dtProjectSettings, taProjectSettings, sqlProjectSettings, True)
        Else
            FillDatatable(dtInstanceSettings, taInstanceSettings, True)
            FillDatatable(dtProjectSettings, taProjectSettings, True)
        End If

        ' Uses the same report lookup that the row-specific editor below assigns to the "Default
        ' Proposal Report" setting.
        colDefaultProposalReport.ColumnEdit = modReports.rilReport
        grcAttributeSettings.DataSource = dtInstanceSettings
        grcProjectSettings.DataSource = dtProjectSettings

    End Sub

    Private Sub btnCreateNewClient_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCreateNewClient.ItemClick

    End Sub

    Private Sub btnRefreshHdrReport_ItemClick(sender As Object, e As ItemClickEventArgs)

    End Sub

    Private Sub frmCompanySettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmCompanySettings_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub btnOKDialog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOKDialog.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancelDialog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancelDialog.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stores the chosen folder under the focused row's setting id, then refills the table so the
    ''' grid shows the saved value.
    ''' </summary>
    Private Sub btnSetProjectTemplateDirectory_ItemClick(sender As Object, e As ItemClickEventArgs)
        ' Get the settings ID for the defaults directory
        Dim strSettingsID As String = CStr(dgvAttributeSettings.GetFocusedRowCellValue(colSettingId))
        Dim folder As New XtraFolderBrowserDialog
        ' Cancelling exits before anything is written.
        If folder.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim strFolder As String = folder.SelectedPath

        ' Save the selected folder to the database
        UpdateDatabaseValue("settings_instance", "SettingValue", strFolder, "SettingId", strSettingsID)

        ' Update the datatable
        FillDatatable(dtInstanceSettings, taInstanceSettings, True)
    End Sub

    Private Sub dgvAttributeSettings_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvAttributeSettings.RowUpdated
        ' Runs after each committed row edit, so every saved row reaches the database at once
        ' instead of waiting for OK.
        UpdateDatatable(dtInstanceSettings, taInstanceSettings, "")
    End Sub

    Private Sub dgvProjectSettings_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvProjectSettings.RowUpdated
        UpdateDatatable(dtProjectSettings, taProjectSettings, "")
    End Sub

    ' Pick the editor for each setting value
    Private Sub dgvAttributeSettings_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles dgvAttributeSettings.CustomRowCellEdit
        ' Only the value column gets a per-row editor; all other columns keep their defaults.
        If e.Column.FieldName <> "SettingValue" Then Exit Sub
        Dim view As GridView = CType(sender, GridView)
        ' Negative handles are not data rows, so they have no setting to read.
        If e.RowHandle < 0 Then Exit Sub

        Dim rowType As String = view.GetRowCellValue(e.RowHandle, "SettingDataType")?.ToString()
        ' The data type wins over the id. For example, a "Boolean" row whose id is "Default Um"
        ' gets repoBoolean, not the unit dropdown.
        If rowType = "Boolean" Then
            e.RepositoryItem = repoBoolean
            Exit Sub
        ElseIf rowType = "Date" Then
            e.RepositoryItem = repoDate
            Exit Sub
        End If

        Dim rowId As String = view.GetRowCellValue(e.RowHandle, "SettingId")?.ToString()

        ' Any id not listed here keeps the column's default editor.
        Select Case rowId
            Case "Default Um"
                e.RepositoryItem = DropDowns.rilUm
            Case "Project Submit Status"
                e.RepositoryItem = DropDowns.gluPrjStPh
            Case "Default Project Type"
                e.RepositoryItem = DropDowns.gluPrjType
            Case "Default Proposal Report"
                e.RepositoryItem = modReports.rilReport
        End Select

    End Sub
End Class
