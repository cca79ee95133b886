' Brings the database up to date by running SQL scripts stored as rows of the sqlupdates table.
' RunSQLUpdates loads the pending rows into the shared pending table and walks them in order,
' handing each id to RunScriptFromTable. RunScriptFromTable reads the statement text over the
' system connection and runs it over the admin connection. After each row, the instance row's
' DatabaseLastUpdateId is set and saved, so progress is kept between runs.
Imports System.Data.OleDb
Imports MySqlConnector
Imports Microsoft.VisualBasic.Logging
Imports CaltaBex
Imports System.Data
Imports Newtonsoft.Json
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.DataAccess.Native

Module modSQLUpdates
    Public dsSqlUpdates As New DataSet
    Public dtSqlUpdatesPending As New DataTable
    Public taSqlUpdatesPending As New MySqlDataAdapter
    Public dtSqlUpdateResultEntry As New DataTable
    Public taSqlUpdateResultEntry As New MySqlDataAdapter


    ''' <summary>
    ''' Applies pending scripts from sqlupdates in AlvariaSqlId order. A script is pending when its
    ''' AlvariaSqlVersion is at or below CurrentVersion and its id is above this instance's
    ''' DatabaseLastUpdateId.
    ''' </summary>
    Public Sub RunSQLUpdates()
        ' Ordering by AlvariaSqlId matters because the stored last id is overwritten after every
        ' row, so it always holds the highest id handled so far.
        Dim sqlPending As String = "SELECT  u.* FROM sqlupdates u
            WHERE u.AlvariaSqlVersion<='" & CurrentVersion & "' AND u.AlvariaSqlId>" & drInstance("DatabaseLastUpdateId") & "
             ORDER BY u.AlvariaSqlId"
        LoadDataTableSystem(dtSqlUpdatesPending, taSqlUpdatesPending, sqlPending, True)
        ' Returning here, before StartWaitForm, means nothing is shown when there is nothing to
        ' apply.
        If dtSqlUpdatesPending.Rows.Count = 0 Then Exit Sub
        StartWaitForm("Running Database Updates...", "Loading...")

        For Each dr In dtSqlUpdatesPending.Rows
            Try
                RunScriptFromTable(CInt(dr("AlvariaSqlId")))
            Catch ex As Exception
                ' A failing script is only reported by its description, and the loop goes on to
                ' the next row.
                XtraMessageBox.Show("Could not run Update: " & dr("AlvariaSqlDesc"))
            End Try
            ' The id advances even when the script failed, so that script is not offered again;
            ' with pending ids 5, 6 and 7 and 6 failing, the stored id still ends at 7.
            drInstance("DatabaseLastUpdateId") = dr("AlvariaSqlId")
            UpdateDatatable(dtInstance, taInstance, "")
        Next
    End Sub


    Public Sub RunScriptFromTable(scriptId As Integer)
        Dim sql As String = Nothing

        ' Step 1: Get the SQL script from the table
        Using cn As New MySqlConnection(csPrirolioSystem)
            cn.Open()
            Using cmd As New MySqlCommand("SELECT AlvariaSqlStatement FROM sqlupdates WHERE AlvariaSqlId = @id", cn)
                cmd.Parameters.AddWithValue("@id", scriptId)
                Dim result = cmd.ExecuteScalar()

                ' A missing row or a NULL statement throws, which the caller catches and reports
                ' like any other script failure.
                If result Is Nothing OrElse IsDBNull(result) Then
                    Throw New Exception("SQL script not found.")
                End If

                sql = result.ToString()
            End Using
        End Using

        ' Step 2: Execute the script
        Using cn As New MySqlConnection(csPrirolioMySqlAdmin)
            cn.Open()
            Using cmd As New MySqlCommand(sql, cn)
                cmd.CommandType = CommandType.Text
                ' A timeout of 0 removes the time limit, so long-running schema changes are not
                ' cut off.
                cmd.CommandTimeout = 0
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

End Module
