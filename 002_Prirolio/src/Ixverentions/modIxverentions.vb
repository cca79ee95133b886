' Two independent helpers with no shared state, each opening and disposing its own connection. One
' asks the user for a query, runs it against an OLE DB source and fills a caller's table. The
' other validates and stores a SELECT definition as a new active row in MySQL, reporting whether a
' row was written.
Imports System.Data.OleDb
Imports DevExpress.XtraDialogs
Imports DevExpress.XtraReports.Design
Imports MySqlConnector
Imports CaltaBex

Namespace Ixverentions
Public Module modIxverentions

    Public Sub PromptAndQueryAccessDatabase(connectionString As String, ByRef dtResults As DataTable)
        If String.IsNullOrWhiteSpace(connectionString) Then
            Throw New ArgumentException("Access connection string is required.", NameOf(connectionString))
        End If

        'Prompt the user for a SQL SELECT query

        Dim selectSql As String = InputBox("Enter a SQL SELECT statement for the Access database:", "Access Query", "SELECT * FROM").Trim()

        ' Cancelling the InputBox returns an empty string, so a cancel ends up here as well.
        If String.IsNullOrWhiteSpace(selectSql) Then
            Throw New InvalidOperationException("No SQL statement was entered.")
        End If

        Using conn As New OleDbConnection(connectionString)
            Using da As New OleDbDataAdapter(selectSql, conn)
                ' Fill opens and closes the connection itself and adds rows to the caller's
                ' existing table, so dtResults must already be an instance.
                da.Fill(dtResults)
            End Using
        End Using

    End Sub

    Public Function AddCustomDataExtraction(connectionString As String,
                                            dataConnectionId As Integer,
                                            name As String,
                                            description As String,
                                            selectSql As String,
                                            parametersJson As String) As Boolean
        ' Validate inputs
        If dataConnectionId <= 0 Then Throw New ArgumentException("Invalid data connection ID.")
        If String.IsNullOrWhiteSpace(name) Then Throw New ArgumentException("Name is required.")
        If String.IsNullOrWhiteSpace(selectSql) Then Throw New ArgumentException("Select SQL cannot be empty.")
        ' Trimming and upper-casing first lets "  select id from t" pass, while a query starting
        ' with WITH is rejected.
        If Not selectSql.Trim().ToUpper().StartsWith("SELECT") Then Throw New ArgumentException("Only SELECT statements are allowed.")

        ' Base insert query
        Dim sql As String = "
        INSERT INTO custom_data_extractions
        (data_connection_id, name, description, select_sql, parameters, is_active)
        VALUES
        (@data_connection_id, @name, @description, @select_sql, @parameters, @is_active);
    "

        Try

            Using conn As New MySqlConnection(connectionString)
                Using cmd As New MySqlCommand(sql, conn)
                    cmd.Parameters.AddWithValue("@data_connection_id", dataConnectionId)
                    cmd.Parameters.AddWithValue("@name", name)
                    cmd.Parameters.AddWithValue("@description", description)
                    cmd.Parameters.AddWithValue("@select_sql", selectSql)
                    ' A blank or whitespace-only JSON value is stored as NULL rather than an empty
                    ' string.
                    If String.IsNullOrWhiteSpace(parametersJson) Then
                        cmd.Parameters.AddWithValue("@parameters", DBNull.Value)
                    Else
                        cmd.Parameters.AddWithValue("@parameters", parametersJson)
                    End If
                    ' Every new extraction starts out active.
                    cmd.Parameters.AddWithValue("@is_active", True)
                    conn.Open()
                    Dim rowsAffected As Integer = cmd.ExecuteNonQuery()

                    ' A single-row INSERT, so this is True when that one row was written.
                    Return rowsAffected > 0
                End Using
            End Using
        Catch ex As Exception
            ' Wraps database failures with the original as InnerException; the argument checks run
            ' before the Try, so their exceptions reach the caller unwrapped.
            Throw New Exception("Error inserting custom data extraction: " & ex.Message, ex)
        End Try

    End Function
End Module
End Namespace
