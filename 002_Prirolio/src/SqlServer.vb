''' <summary>
''' Fills ADO.NET tables from SQL Server: one helper attaches a select on the given connection,
''' builds a command builder over the adapter and fills rows, showing a message instead of throwing;
''' the other wraps a ready command and loads only the source schema.
''' </summary>
Module SqlServer
    Public Sub LoadSqlServerDataTable(ByRef dt As DataTable, ByRef ta As SqlClient.SqlDataAdapter, sql As String, dc As System.Data.SqlClient.SqlConnection)
        Try

            ta.SelectCommand = New SqlClient.SqlCommand(sql, dc)
            Dim sqlCb As New SqlClient.SqlCommandBuilder(ta)
            ta.Fill(dt)
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("Could not connect to data connection.", "Sage Connection")
            Exit Try
        End Try
    End Sub
    Public Sub LoadSqlDataTableCmd(ByRef cmd As SqlClient.SqlCommand, ByRef dt As DataTable, ByRef ta As SqlClient.SqlDataAdapter)
        ta = New SqlClient.SqlDataAdapter(cmd)
        Dim sqlCb As New SqlClient.SqlCommandBuilder(ta)
        ta.FillSchema(dt, SchemaType.Source)
    End Sub
End Module
