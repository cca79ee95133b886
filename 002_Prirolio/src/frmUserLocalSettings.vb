' Lets a user view and edit their own settings in two grids: a list of setting rows from
' settings_user and a single-record vertical grid from usersettings, both filtered by UserName.
' The first load builds parameterized select commands and fills both tables through
' LoadDataTableCmd. Later loads reuse those adapters and only swap the @UserId value. Edits in
' either grid, and the toolbar buttons that change the user row, are written back through
' UpdateDatatable on the matching table and adapter, so UserName must be set before the form
' loads.
Imports DevExpress.XtraEditors
Imports MySqlConnector
Imports CaltaBex.modPrirolio

Public Class frmUserLocalSettings
    Dim dtEditUser As New DataTable
    Dim taEditUser As New MySqlDataAdapter

    ''' <summary>
    ''' Public and never cleared here, so the table and adapter keep their columns and select
    ''' command between loads of the form.
    ''' </summary>
    Public dtUserSettings As New DataTable
    Public taUserSettings As New MySqlDataAdapter
    Dim drEditUser As DataRow

    Public UserName As String


    Private Sub frmUserLocalSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Zero columns means the adapters have no select commands yet. Once filled, the Else
        ' branch reuses those commands and looks up the parameter by the name "@UserId", so both
        ' queries must keep that name.
        If dtUserSettings.Columns.Count = 0 Then
            ' Populate Grid
            Dim userDataQuery As String

            ' Admins see every setting row for the user, while others see only rows with
            ' SettingType=1.
            If modUsers.UserAdmin Then
                userDataQuery = "SELECT * FROM settings_user WHERE UserId = @UserId"
            Else
                userDataQuery =
                    "SELECT * FROM settings_user WHERE SettingType=1 AND UserId = @UserId"

            End If

            Using sqlConnection1 As New MySqlConnection(csPrirolio)
                Dim settingsCommand As New MySqlCommand(userDataQuery, sqlConnection1)
                settingsCommand.Parameters.AddWithValue("@UserId", UserName)
                LoadDataTableCmd(taUserSettings, settingsCommand, dtUserSettings, True)

                Dim editCommand As New MySqlCommand("SELECT * FROM usersettings WHERE UserId = @UserId",
                                                    sqlConnection1)
                editCommand.Parameters.AddWithValue("@UserId", UserName)
                LoadDataTableCmd(taEditUser, editCommand, dtEditUser, True)
            End Using
        Else
            ' Only the parameter value changes, so the admin or non-admin filter chosen on the
            ' first load stays in force.
            taUserSettings.SelectCommand.Parameters("@UserId").Value = UserName
            FillDatatable(dtUserSettings, taUserSettings, True)
            taEditUser.SelectCommand.Parameters("@UserId").Value = UserName
            FillDatatable(dtEditUser, taEditUser, True)
        End If


        grcAttributeSettings.DataSource = dtUserSettings
        vgcLocalUserSettings.DataSource = dtEditUser
        ' Assumes usersettings has a row for this UserId, because an empty result fails here. The
        ' toolbar buttons write to this row.
        drEditUser = dtEditUser.Rows(0)

        SetupEntity(37, dtCostModelView, taCostModelView, rilCostModelView, "")
        SetupResourceLibrary()


        SetupGrid()
    End Sub

    Private Sub SetupGrid()
        rowUserId.Properties.AllowEdit = False
        rowLoadProjectStatus.Properties.RowEdit = gluPrjStPh
        rowNewProjectStatus.Properties.RowEdit = gluPrjStPh
        rowCostItemCostSource.Properties.RowEdit = rilCostSource
        rowPayItemCostSource.Properties.RowEdit = rilCostSource
        rowCostModelUnit.Properties.RowEdit = rilUm
        rowLayoutPrirolioHome.Properties.RowEdit = RILPriroLioLayouts
        rowLayoutCostModel.Properties.RowEdit = RILCmoGridLayouts
        rowLayoutChangeOrder.Properties.RowEdit = RILWoLayouts
        rowLayoutTask.Properties.RowEdit = rilTaskGridLayouts
        rowResourceId.Properties.RowEdit = rilResLibCodeDesc
        ' The shared check editor is registered with the vertical grid before rows use it. It
        ' serves the Admin row and the three proposal rows.
        vgcLocalUserSettings.RepositoryItems.Add(modDevGrid.checkEdit)
        rowAdmin.Properties.RowEdit = modDevGrid.checkEdit
        ' Only an admin can change the Admin flag, and for everyone else it is read-only.
        If UserAdmin Then
            rowAdmin.Properties.AllowEdit = True
        Else
            rowAdmin.Properties.AllowEdit = False
        End If

        rowProposalUnitPrice.Properties.RowEdit = modDevGrid.checkEdit
        rowProposalHideTotals.Properties.RowEdit = modDevGrid.checkEdit
        rowProposalSendHtml.Properties.RowEdit = modDevGrid.checkEdit
    End Sub

    ''' <summary>
    ''' Commits pending changes to the single user row. It runs after each record edit and after
    ''' each button that changes drEditUser.
    ''' </summary>
    Private Sub UpdateEditUser()
        UpdateDatatable(dtEditUser, taEditUser, "")
    End Sub

    Private Sub btnUserDirectory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) _
        Handles btnUserDirectory.ItemClick
        SetUserDirectory(drEditUser)
        UpdateEditUser()
    End Sub

    Private Sub btnChangePassword_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) _
        Handles btnChangePassword.ItemClick
        ' Uses the row's UserId, which matches UserName because the row was selected by it.
        Dim userToChangePassword As String = drEditUser.Item("UserId")
        ChangeUserPassword(userToChangePassword)
    End Sub

    Private Sub btnSetDefInstance_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) _
        Handles btnSetDefInstance.ItemClick
        ' The new default instance is committed right away by UpdateEditUser.
        drEditUser.Item("UserDefInstance") = curInstance
        UpdateEditUser()
    End Sub

    Private Sub vgcLocalUserSettings_RecordUpdated(sender As Object, e As DevExpress.XtraVerticalGrid.Events.RecordObjectEventArgs) _
        Handles vgcLocalUserSettings.RecordUpdated
        UpdateEditUser()
    End Sub

    Private Sub dgvAttributeSettings_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) _
        Handles dgvAttributeSettings.RowUpdated
        ' Each finished row edit is saved at once rather than in a batch.
        UpdateDatatable(dtUserSettings, taUserSettings, "")
    End Sub

    Private Sub dgvAttributeSettings_CustomRowCellEdit(sender As Object,
                                                       e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) _
        Handles dgvAttributeSettings.CustomRowCellEdit

        ' Check if the column is "SettingValue"
        If e.Column.FieldName = "SettingValue" Then
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = sender

            ' Ensure valid row
            If e.RowHandle >= 0 Then
                ' Get SettingDataType value for the current row
                Dim customType As String
                ' The data type is checked first, and the Return skips the SettingId check. For
                ' example, a row with SettingDataType "Boolean" and SettingId "Default Um" gets
                ' repoBoolean, not rilUm. A null cell becomes an empty string, matches no case,
                ' and leaves the column's default editor.
                Dim ObjectInfo = view.GetRowCellValue(e.RowHandle, "SettingDataType")
                customType = If(ObjectInfo Is Nothing, String.Empty, ObjectInfo.ToString())


                ' Assign a different repository item based on the SettingDataType value

                Select Case customType
                    Case "Boolean"
                        e.RepositoryItem = repoBoolean
                        Return

                    Case "Date"
                        e.RepositoryItem = repoDate
                        Return
                End Select

                Dim settingType2 As String
                ' Rows whose type is neither Boolean nor Date get a lookup editor only for the two
                ' named SettingIds.
                Dim objectInfo2 = view.GetRowCellValue(e.RowHandle, "SettingId")
                settingType2 = If(objectInfo2 Is Nothing, String.Empty, objectInfo2.ToString())

                Select Case settingType2
                    Case "Default Um"
                        e.RepositoryItem = rilUm
                        Exit Select
                    Case "Default Project Type"
                        e.RepositoryItem = gluPrjType
                        Exit Select

                End Select


            End If
        End If
    End Sub

    Private Sub btnSetProjectFolderTemplate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) _
        Handles btnSetProjectFolderTemplate.ItemClick


        ' Create a new FolderBrowserDialog instance
        Dim folderBrowserDialog1 As New XtraFolderBrowserDialog()
        ' Show the FolderBrowserDialog and check if the user clicked OK
        If (folderBrowserDialog1.ShowDialog() = DialogResult.OK) Then
            ' A trailing backslash is added, so the stored folder path ends with a separator.
            Dim selectedPath = folderBrowserDialog1.SelectedPath + "\"

            If UpdateUserSetting("Project Template Folder", selectedPath) = False Then
                XtraMessageBox.Show("Error updating user setting.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


        Else
        End If
        ' The reload runs even when the dialog is cancelled, so the grid shows any value
        ' UpdateUserSetting wrote outside this adapter.
        FillDatatable(dtUserSettings, taUserSettings, True)

    End Sub
End Class
