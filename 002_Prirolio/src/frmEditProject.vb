' Creates a new project or edits an existing one. The form hosts an xucProjectEdit control on the
' info tab and has grids for the project's proposals (prjprocn) and its settings
' (settings_project_values joined to settings_project). Every save path runs through SaveProject.
' For a new project it inserts the prjma row, reloads the settings, records history, stores the
' folder name and seeds the related data, then sets existingProject so later saves only update.
' Proposal edits and deletions, and settings edits, are written back as each grid row changes. The
' caller must set p_Project and newProjectExistingNumber before Load, because Load reads them.
Imports System.ComponentModel
Imports DevExpress.Utils.ToolTip
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraTab
Imports MySqlConnector
Imports CaltaBex

Public Class frmEditProject
    ''' <summary>
    ''' Chosen in the constructor. SaveProject sets it to True after the first successful insert, so
    ''' every later save takes the update branch.
    ''' </summary>
    Public existingProject As Boolean
    ''' <summary>
    ''' Copied to the edit control in Load. In SaveProject it means the PrjMaId already in drProject
    ''' is kept, and the row is inserted directly rather than through taNewProject.
    ''' </summary>
    Public newProjectExistingNumber As Boolean
    Dim dtProjectSettings As New DataTable
    ''' <summary>
    ''' Its SelectCommand comes from LoadDataTable in Load, and its UpdateCommand is built by hand
    ''' in Load.
    ''' </summary>
    Dim taProjectSettings As New MySqlDataAdapter
    ''' <summary>
    ''' Builds parameterized INSERT and UPDATE statements from a DataRow's columns. Table and column
    ''' names go into the SQL text inside backticks, while values go in as parameters. The
    ''' connection passed in must already be open, because ExecuteNonQuery is called on it directly.
    ''' </summary>
    Public Class DataRowSqlSaver

        Public Shared Function InsertFromRow(row As DataRow, tableName As String, conn As MySqlConnection, Optional excludeColumns As IEnumerable(Of String) = Nothing) As Integer
            ' Case-insensitive, so an exclude of "prjmade" still skips the column PrjMaDe.
            Dim excludes As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            If excludeColumns IsNot Nothing Then
                For Each col In excludeColumns
                    excludes.Add(col)
                Next
            End If

            Dim insertCols As New List(Of String)
            Dim insertParams As New List(Of String)
            Dim cmd As New MySqlCommand()
            cmd.Connection = conn

            For Each column As DataColumn In row.Table.Columns
                If excludes.Contains(column.ColumnName) Then Continue For

                insertCols.Add("`" & column.ColumnName & "`")
                insertParams.Add("@" & column.ColumnName)

                Dim value = GetDbValue(row, column.ColumnName)
                cmd.Parameters.AddWithValue("@" & column.ColumnName, value)
            Next

            ' If every column was excluded, the statement would have an empty column list.
            If insertCols.Count = 0 Then Throw New Exception("No columns available for INSERT.")

            Dim sql = "INSERT INTO `" & tableName & "` (" &
                      String.Join(", ", insertCols) & ") VALUES (" &
                      String.Join(", ", insertParams) & ")"
            cmd.CommandText = sql

            Return cmd.ExecuteNonQuery()
        End Function

        Public Shared Function UpdateFromRow(row As DataRow,
        tableName As String,
        keyColumn As String,
        conn As MySqlConnection,
        Optional excludeColumns As IEnumerable(Of String) = Nothing) As Integer

            Dim excludes As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            If excludeColumns IsNot Nothing Then
                For Each col In excludeColumns
                    excludes.Add(col)
                Next
            End If

            Dim setClauses As New List(Of String)
            Dim cmd As New MySqlCommand()
            cmd.Connection = conn

            For Each column As DataColumn In row.Table.Columns
                ' The key column is never part of SET. It appears only in the WHERE clause.
                If String.Equals(column.ColumnName, keyColumn, StringComparison.OrdinalIgnoreCase) Then Continue For
                If excludes.Contains(column.ColumnName) Then Continue For

                setClauses.Add("`" & column.ColumnName & "` = @" & column.ColumnName)

                Dim value = GetDbValue(row, column.ColumnName)
                cmd.Parameters.AddWithValue("@" & column.ColumnName, value)
            Next

            If setClauses.Count = 0 Then Throw New Exception("No columns available for UPDATE.")

            ' The key gets its own parameter name, so it cannot collide with a SET parameter.
            cmd.Parameters.AddWithValue("@__key", GetDbValue(row, keyColumn))

            Dim sql = "UPDATE `" & tableName & "` SET " &
                      String.Join(", ", setClauses) &
                      " WHERE `" & keyColumn & "` = @__key"
            cmd.CommandText = sql

            Return cmd.ExecuteNonQuery()
        End Function

        ''' <summary>
        ''' A null cell becomes DBNull.Value, so the parameter sends SQL NULL rather than a .NET
        ''' Nothing.
        ''' </summary>
        Private Shared Function GetDbValue(row As DataRow, columnName As String) As Object
            If row.IsNull(columnName) Then Return DBNull.Value
            Return row(columnName)
        End Function

    End Class

    Dim dtProposals As New DataTable
    Dim taProposals As New MySqlDataAdapter
    ''' <summary>
    ''' Created in Load. Every handler reads it, so none of them can work before Load has run.
    ''' </summary>
    Dim editProject As xucProjectEdit
    ''' <summary>
    ''' For a new project this stays at whatever the caller set until SaveProject assigns the saved
    ''' ID.
    ''' </summary>
    Public p_Project As Integer
    Dim ProposalLayoutId As Integer


    Public Sub New(ByVal p_existingProject As Boolean)

        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        existingProject = p_existingProject


    End Sub

    ''' <summary>
    ''' A new project is saved first so that proposals attach to a real project ID. If the save
    ''' fails, no bidders are added.
    ''' </summary>
    Private Sub btnAddProposals_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddProposals.ItemClick
        If editProject.existingProject = False Then
            If Not SaveProject() Then Exit Sub
        End If
        AddPrjBidders(p_Project, dtProposals, taProposals, 0)
    End Sub

    Private Sub frmEditProject_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Receives the current mode and ID, and is then docked to fill the info tab.
        editProject = New xucProjectEdit(existingProject, p_Project)
        editProject.newProjectExistingNumber = newProjectExistingNumber
        editProject.Parent = tpgProjectInfo
        editProject.Dock = DockStyle.Fill
        Using cn As New MySqlConnection(csPrirolio)
            Dim cmd As New MySqlCommand("SELECT * FROM prjprocn WHERE PrjMaId=@p_Project", cn)
            cmd.Parameters.AddWithValue("@p_Project", p_Project)
            ' The project ID is passed as a parameter here, unlike the settings query below, which
            ' concatenates it.
            LoadDataTableCmd(taProposals, cmd, dtProposals, True)
            grcProposals.DataSource = dtProposals
        End Using


        ' Reads editProject.drProject, so it must run after the control is created above.
        DefaultValuesProposals(dtProposals, editProject.drProject, 0)
        colAddCoCnId.ColumnEdit = gluAddCoFnLn
        colAlvariaCrByProposal.ColumnEdit = rilEmployees
        colAlvariaMoByProposal.ColumnEdit = rilEmployees
        colprjProSubBy.ColumnEdit = rilEmployees
        colPrjProStId.ColumnEdit = gluPrjStPh

        ' p_Project is an Integer, so the concatenation adds only digits to the SQL.
        Dim sqlSettingValues As String = "SELECT spv.ProjectId,spv.SettingId,spv.SettingValue,spv.SettingModule,spv.SettingType,spv.SettingNote,SettingDataType
                                            ,sp.SettingName,sp.SettingNote AS HelpNote

                                             FROM settings_project_values spv
                                            JOIN settings_project sp ON spv.SettingId=sp.ID
                                            WHERE spv.ProjectId =" & p_Project
        LoadDataTable(dtProjectSettings, taProjectSettings, sqlSettingValues, True)
        Dim sqlUpdateSettingValue As String = "
                    UPDATE settings_project_values
                    SET SettingValue = @SettingValue,
                        SettingNote = @SettingNote
                    WHERE ProjectId = @ProjectId
                      AND SettingId = @SettingId;"

        ' Only SettingValue and SettingNote are written back. The row is found by ProjectId plus
        ' SettingId.
        taProjectSettings.UpdateCommand = New MySqlCommand(sqlUpdateSettingValue)

        Dim prm As MySqlParameter

        ' @SettingValue
        prm = taProjectSettings.UpdateCommand.Parameters.Add("@SettingValue", MySqlDbType.Text)
        prm.SourceColumn = "SettingValue"

        prm = taProjectSettings.UpdateCommand.Parameters.Add("@SettingNote", MySqlDbType.Text)
        prm.SourceColumn = "SettingNote"

        ' The key parameters read the Original row version, so a row is matched by the key it was
        ' loaded with even if those cells were edited.
        prm = taProjectSettings.UpdateCommand.Parameters.Add("@ProjectId", MySqlDbType.Int24)
        prm.SourceColumn = "ProjectId"
        prm.SourceVersion = DataRowVersion.Original

        prm = taProjectSettings.UpdateCommand.Parameters.Add("@SettingId", MySqlDbType.Int24)
        prm.SourceColumn = "SettingId"
        prm.SourceVersion = DataRowVersion.Original

        grcProjectSettings.DataSource = dtProjectSettings
        SystemGridLayout(dgvProposalsEditProject, ProposalLayoutId)

        ' The setting values are text, so the check editor stores "1" or "0"; checking a box
        ' writes "1".
        repoBoolean.ValueChecked = "1"
        repoBoolean.ValueUnchecked = "0"
    End Sub

    ''' <summary>
    ''' Pending cell edits are posted before saving, so the RowUpdated handlers persist them first.
    ''' SaveProject also checks the required fields through UpdateDataRow.
    ''' </summary>
    Private Sub btnSaveAndClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSaveAndClose.ItemClick
        Dim value As String = editProject.txtProjectName.EditValue?.ToString()
        If String.IsNullOrEmpty(value) Then
            XtraMessageBox.Show("Project Name is required.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            PostGridChanges(dgvProjectSettings)
            PostGridChanges(dgvProposalsEditProject)
            If Not SaveProject() Then Exit Sub
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If


    End Sub

    ''' <summary>
    ''' Saves without closing, then rebinds the control. drProject may have been replaced by the
    ''' reloaded row in the existing-number branch.
    ''' </summary>
    Private Sub btnSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSave.ItemClick
        Dim value As String = editProject.txtProjectName.EditValue?.ToString()
        If String.IsNullOrEmpty(value) Then
            XtraMessageBox.Show("Project Name is required.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If Not SaveProject() Then Exit Sub
            editProject.BindProjectDataRow(editProject.drProject)
        End If


    End Sub

    ''' <summary>
    ''' Shows a wait form, and each False return closes it first. Returns True only after the
    ''' project list is refreshed.
    ''' </summary>
    Private Function SaveProject() As Boolean
        StartWaitForm("Saving Project...", "Loading...")

        If Not existingProject = True Then

            ' Starts True and is checked after UpdateDataRow. A False value stops the save before
            ' anything is written.
            Dim requiredValid As Boolean = True
            editProject.UpdateDataRow(requiredValid)
            If Not requiredValid Then
                StopWaitForm()
                Return False
            End If

            If newProjectExistingNumber Then

                editProject.p_Project = CInt(editProject.drProject("PrjMaId"))
                p_Project = editProject.p_Project
                Using cn As New MySqlConnection(csPrirolio)
                    cn.Open()
                    ' Inserts every column, including the preset PrjMaId. The row is then reloaded
                    ' so drProject belongs to dtNewProject for the later UpdateDatatable call.
                    DataRowSqlSaver.InsertFromRow(editProject.drProject, "prjma", cn, Nothing)
                End Using

                editProject.taNewProject.SelectCommand.CommandText = "SELECT * FROM prjma WHERE PrjMaId=" & editProject.p_Project
                FillDatatable(editProject.dtNewProject, editProject.taNewProject, True)
                editProject.drProject = editProject.dtNewProject.Rows(0)
            Else
                ' The adapter inserts the new row, and PrjMaId is read from the row only after the
                ' update has run.
                editProject.dtNewProject.Rows.Add(editProject.drProject)
                UpdateDatatable(editProject.dtNewProject, editProject.taNewProject, "")

                p_Project = CInt(editProject.drProject("PrjMaId"))
            End If

            ' Runs before the settings reload, so the grid shows the rows it synced.
            SyncProjectSettings(p_Project)

            Dim sqlSettingValues As String = "SELECT spv.ProjectId,spv.SettingId,spv.SettingValue,spv.SettingModule,spv.SettingType,spv.SettingNote,SettingDataType
                                            ,sp.SettingName,sp.SettingNote AS HelpNote

                                             FROM settings_project_values spv
                                            JOIN settings_project sp ON spv.SettingId=sp.ID
                                            WHERE spv.ProjectId =" & p_Project
            ' Replaces only the select text and keeps the UpdateCommand built in Load.
            taProjectSettings.SelectCommand.CommandText = sqlSettingValues
            FillDatatable(dtProjectSettings, taProjectSettings, True)

            AddEventHistory("Add Project", ("Added Project " & editProject.drProject("PrjMaDe")), "Project", p_Project, p_Project, "", "", False)


            ' Create the project's folder named after the project
#Region "Create Paths"
            ' Project 57 with description "Main St" gives "57 Main St" before special characters
            ' are removed.
            Dim projectFolder As String = p_Project & " " & editProject.drProject("PrjMaDe")
            projectFolder = RemoveSpecialCharactersForFilePath(projectFolder)

            Dim defPath As String = defDirectory & projectFolder

            ' These two cells are written by the UpdateDatatable call just below, which is a
            ' second write of the same row.
            editProject.drProject("ItDirId") = projectFolder
            editProject.drProject("PrjPayItemLockPw") = p_Project
            UpdateDatatable(editProject.dtNewProject, editProject.taNewProject, "")

            CreateFuelRates(p_Project)
            ImportScopesToPrj(p_Project, 0)
            ImportSoftCosts(p_Project)

            ' The overhead pay item is added only when the setting is "1" and the default item ID
            ' parses as an integer. Otherwise this step is skipped without a message.
            If GetUserSetting("Create OH Pay Item") = "1" Then
                Dim input As String = GetUserSetting("Default OH Pay Item")
                Dim newId As Integer

                If Integer.TryParse(input, newId) Then
                    AddCopiedPayItems(newId, True)
                    PastePayItems(p_Project, 0, False)
                End If
            End If

            If GetInstanceSetting("Project Folders") = "1" Then
                AddFolders(defPath, p_Project)
            End If

            ' Both flags change together, so later tab changes and button clicks update the
            ' project instead of inserting it again.
            existingProject = True
            editProject.existingProject = True
#End Region
        Else
            ' Existing project: the fields are validated, then the row is saved through the
            ' adapter.
            Dim requiredValid As Boolean = True
            editProject.UpdateDataRow(requiredValid)
            If requiredValid Then
                UpdateDatatable(editProject.dtNewProject, editProject.taNewProject, "")

            Else
                StopWaitForm()
                Return False
            End If

        End If

        RefreshProjects(False)
        StopWaitForm()
        Return True
    End Function

    Private Sub RibbonControl_Click(sender As Object, e As EventArgs) Handles RibbonControl.Click

    End Sub

    Private Sub nvpProject_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancel.ItemClick
        'Close the form
        Me.Close()
    End Sub

    Private Sub btnDeleteProposal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDeleteProposal.ItemClick
        ' Each deletion raises RowDeleted, which writes the change to the database at once.
        dgvProposalsEditProject.DeleteSelectedRows()
    End Sub

    Private Sub dgvProposals_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvProposalsEditProject.RowDeleted
        UpdateDatatable(dtProposals, taProposals, "")
    End Sub

    ''' <summary>
    ''' Every committed row edit is saved immediately, not held until the form saves.
    ''' </summary>
    Private Sub dgvProposals_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvProposalsEditProject.RowUpdated
        UpdateDatatable(dtProposals, taProposals, "")
    End Sub

    Private Sub frmEditProject_RightToLeftLayoutChanged(sender As Object, e As EventArgs) Handles Me.RightToLeftLayoutChanged

    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged

        ' Every tab change saves. A new project's save stopped on invalid required fields goes no
        ' further, so no proposals are added to a project that was not created.
        If Not SaveProject() AndAlso existingProject = False Then Exit Sub
        If existingProject = False Then
            If e.Page Is tpgProposals Then AddPrjBidders(p_Project, dtProposals, taProposals, 0)
        Else
            ' Opening the proposals tab refetches dtProposals with the adapter's current select
            ' command.
            If e.Page Is tpgProposals Then FillDatatable(dtProposals, taProposals, True)
        End If

    End Sub


    Private Sub frmEditProject_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        editProject.FocusTextEdit()
    End Sub


    ''' <summary>
    ''' Closes the dialog and then opens the cost model for the saved project ID.
    ''' </summary>
    Private Sub btnSaveAndOpenCostModel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSaveAndOpenCostModel.ItemClick
        Dim value As String = editProject.txtProjectName.EditValue?.ToString()
        If String.IsNullOrEmpty(value) Then
            XtraMessageBox.Show("Project Name is required.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If Not SaveProject() Then Exit Sub
            Me.Close()
            OpenCostModel(p_Project, 0, 0)
        End If
    End Sub

    Private Sub btnPasteCoordinates_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPasteCoordinates.ItemClick
        Dim message As String = ""
        ' An empty result means failure, and message holds the reason to show.
        Dim value As String = PasteCoordinatesFromClipboard(message)

        If value = "" Then
            ' Message contains the error to display
            XtraMessageBox.Show(message)
        Else
            editProject.txtLocationCoordinates.EditValue = value
        End If
    End Sub

    ''' <summary>
    ''' Writes the edited setting with the UpdateCommand built in Load.
    ''' </summary>
    Private Sub dgvProjectSettings_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvProjectSettings.RowUpdated
        UpdateDatatableSql(dtProjectSettings, taProjectSettings)
    End Sub

    Private Sub frmEditProject_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Stores the proposals grid layout under ProposalLayoutId, the same ID used to apply it in
        ' Load.
        SaveGridLayout(dgvProposalsEditProject, ProposalLayoutId, False)

    End Sub
    ''' <summary>
    ''' Only SettingValue cells get a custom editor. The data type is checked before the setting
    ''' name, so a row whose SettingDataType is "Date" gets the date editor whatever its name.
    ''' </summary>
    Private Sub dgvProjectSettings_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles dgvProjectSettings.CustomRowCellEdit

        If e.Column.FieldName <> "SettingValue" Then Exit Sub

        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        ' Negative row handles are not data rows, so they keep the default editor.
        If e.RowHandle < 0 Then Exit Sub

        ' The per-row data type comes from the "SettingDataType" field
        Dim dataTypeValue = view.GetRowCellValue(e.RowHandle, "SettingDataType")
        ' A missing value becomes "", which matches no case and falls through to the name check.
        Dim dataType As String = If(dataTypeValue Is Nothing, "", dataTypeValue.ToString())

        ' Choose editor by the type string
        Select Case dataType
            Case "Boolean"
                e.RepositoryItem = repoBoolean
                Exit Sub
            Case "Date"
                e.RepositoryItem = repoDate
                Exit Sub

        End Select

        ' Otherwise branch by the setting's name (the row's SettingId is the setting's numeric ID)
        Dim sid = view.GetRowCellValue(e.RowHandle, "SettingName")
        Dim sidStr As String = If(sid Is Nothing, "", sid.ToString())
        ' SettingName is compared as a string against these setting names.
        Select Case sidStr
            Case "Default Um"
                e.RepositoryItem = rilUm
                Exit Sub
            Case "Project Submit Status"
                e.RepositoryItem = gluPrjStPh
                Exit Sub
            Case "Default Project Type"
                e.RepositoryItem = gluPrjType
                Exit Sub
            Case "Default Proposal Report"
                e.RepositoryItem = rilReport
                Exit Sub
        End Select

        ' Otherwise keep the preconfigured text RepositoryItem
    End Sub

End Class
