' Runs an update check, then loads the current instance's row from the Instance table into shared
' module fields, logging the user out when no row matches.
#Region "Imports"

Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports MySqlConnector
Imports CaltaBex

#End Region

Module modPriroLioSystem

#Region "Variables"

    Public drInstance As DataRow
    Public taInstance As New MySqlDataAdapter
    Public dtInstance As New DataTable
    Dim sqlInstance As String

#End Region

#Region "Methods"

    Sub SetupInstance()

        'Check for Updates
        Dim uc As New UpdateChecker
        uc.CheckForUpdates()

        'Gets instance
        sqlInstance = "SELECT * FROM Instance WHERE InstanceId='" & Replace(Replace(CStr(curInstance), "\", "\\"), "'", "''") & "'"
        LoadDataTableSystem(dtInstance, taInstance, sqlInstance, True)

        If (dtInstance.Rows.Count = 0) Then
            StopWaitForm()
            XtraMessageBox.Show("Could not find instance.")
            Logout()
            Exit Sub
        End If

        ' Only reached when at least one row matched.
        drInstance = dtInstance.Rows(0)

    End Sub

#End Region

End Module
