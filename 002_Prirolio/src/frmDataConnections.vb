' Shows the stored data connections in a grid bound to dtDataConn, after LoadDataConnections has
' run, and saves changes through UpdateDataConn, which passes the table and taDataConn to
' UpdateDatatable. Grid row edits and deletions are saved at once, and so are the toolbar actions
' that change rows. The toolbar can test a SQL Server row by building its connection string from
' the row's columns, add or repoint an Access connection once the chosen file opens, show query
' results, or run a connection wizard. The OK and Cancel buttons only set DialogResult and close
' the form.
Imports DevExpress.DataAccess.Sql
Imports DevExpress.DataAccess.UI.Sql
Imports System.Configuration
Imports DevExpress.DataAccess.Wizard
Imports DevExpress.XtraEditors
Imports CaltaBex


Public Class frmDataConnections

    Private Sub frmDataConnections_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Load data connections
        LoadDataConnections()
        ' Binding comes after LoadDataConnections so the grid shows the rows it placed in
        ' dtDataConn.
        grcDataConn.DataSource = dtDataConn

        With dgvDataConn
            ' Edits and deletions are saved as they happen, so Cancel only closes the form and
            ' does not reverse changes already passed to UpdateDataConn.
            AddHandler .RowUpdated, Sub() UpdateDataConn()
            AddHandler .RowDeleted, Sub() UpdateDataConn()
            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With

    End Sub


    Private Sub btnTestConnection_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTestConnection.ItemClick
        Try
            ' With no focused row GetFocusedDataRow returns Nothing, so the indexing below throws
            ' and the outer Catch reports "Connection failed".
            Dim objSelDataRow As DataRow = dgvDataConn.GetFocusedDataRow
            Dim strConnection As String = ""
            Dim builder As New System.Data.SqlClient.SqlConnectionStringBuilder
            ' A null DefaultDatabase leaves InitialCatalog unset, so the server's default database
            ' for the login is used.
            If IsDBNull(objSelDataRow("DefaultDatabase")) Then
            Else
                builder.InitialCatalog = objSelDataRow("DefaultDatabase")
            End If
            builder.DataSource = objSelDataRow("Server")
            ' Only the exact text "Windows Auth" selects integrated security; any other value uses
            ' the User and Password columns, and a null in either makes the assignment throw,
            ' which is reported as a failed connection.
            If objSelDataRow("AuthenticationMode") = "Windows Auth" Then
                builder.IntegratedSecurity = True
            Else
                builder.UserID = objSelDataRow("User")
                builder.Password = objSelDataRow("Password")
            End If
            strConnection = builder.ConnectionString


            ' Opening and then disposing the connection is the whole test; an error from the
            ' builder or from Open goes to the outer Catch.
            Using sqlCon = New SqlClient.SqlConnection(strConnection)
                sqlCon.Open()
            End Using
            XtraMessageBox.Show("Connection successful", "Test Connection")
            ' The built string is stored only after a successful open, and errors while saving it
            ' are caught here, so no failure message follows the success message.
            Try
                objSelDataRow("ConnectionString") = strConnection
                UpdateDataConn()
            Catch ex As Exception
            End Try
        Catch ex As Exception
            XtraMessageBox.Show("Connection failed", "Test Connection")
        End Try
    End Sub

    Private Sub dgvDataConn_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvDataConn.InitNewRow
        Call DevGridNewRowAutoId(dtDataConn, sender, e.RowHandle)
    End Sub

    Public Sub UpdateDataConn()
        ' The grid events, the connection test and the Access update all save through this call.
        UpdateDatatable(dtDataConn, taDataConn, "")
    End Sub

    ''' <summary>
    ''' Each form button and its toolbar counterpart set the same DialogResult, so a caller using
    ''' ShowDialog gets the same outcome from either.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnDiaOk_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiaOk.ItemClick
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub btnDiaCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiaCancel.ItemClick
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnAddAccessConnection_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddAccessConnection.ItemClick
        ' Show file dialog to select Access database
        Dim openFileDialog As New DevExpress.XtraEditors.XtraOpenFileDialog()
        openFileDialog.Filter = "Access Database (*.accdb)|*.accdb|Access 97-2003 (*.mdb)|*.mdb"
        openFileDialog.Title = "Select Access Database"

        If openFileDialog.ShowDialog() = DialogResult.OK Then
            Dim dbPath As String = openFileDialog.FileName
            Dim connectionString As String = ""

            ' Build connection string
            connectionString = "Provider=Microsoft.ACE.OLEDB.16.0;Data Source=" & dbPath & ";"

            ' Test connection
            Using conn As New OleDb.OleDbConnection(connectionString)
                ' Opening checks that the file and the ACE 16.0 provider work before anything is
                ' saved; a missing provider or an unreadable file ends in the Catch, which shows
                ' the exception message.
                Try
                    conn.Open()

                    ' Show input box for connection name
                    Dim connectionName As String = DevExpress.XtraEditors.XtraInputBox.Show("Enter a name for this connection:", "Connection Name", "")

                    ' A cancelled or blank name adds no row.
                    If String.IsNullOrWhiteSpace(connectionName) Then
                        XtraMessageBox.Show("Connection name was not provided.", "Warning")
                        ' Returning inside the Using block still disposes the test connection.
                        Return
                    End If

                    ' Insert into database
                    Dim newRow As DataRow = dtDataConn.NewRow()
                    newRow("ConnectionDescription") = connectionName
                    newRow("ConnectionString") = connectionString
                    newRow("ConnectionType") = "Access"
                    ALVARIAValues(newRow, True)
                    dtDataConn.Rows.Add(newRow)
                    ' The new row is saved at once with the same call that UpdateDataConn makes.
                    UpdateDatatable(dtDataConn, taDataConn, "")
                Catch ex As Exception
                    XtraMessageBox.Show("Error: " & ex.Message, "Connection Failed")
                End Try
            End Using
        End If
    End Sub

    ' View Data
    Private Sub btnViewData_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewData.ItemClick
        Dim selectedRow As DataRow = dgvDataConn.GetFocusedDataRow()
        If selectedRow Is Nothing Then Return
        ' A null ConnectionString becomes an empty string through ToString.
        Dim connectionString As String = selectedRow("ConnectionString").ToString()

        Dim resultsTable As New DataTable()
        ' The routine fills resultsTable, which is then shown modally; the row's connection type
        ' is not checked first.
        Ixverentions.modIxverentions.PromptAndQueryAccessDatabase(connectionString, resultsTable)
        Dim dataForm As New frmDataGrid()
        dataForm.grcData.DataSource = resultsTable
        dataForm.ShowDialog()
    End Sub

    Private Sub btnUpdateConnection_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateConnection.ItemClick
        ' The body runs only when ValidateGridRow returns True for the grid and the button
        ' caption.
        If ValidateGridRow(dgvDataConn, e.Item.Caption, True) Then
        Dim selectedRow As DataRow = dgvDataConn.GetFocusedDataRow()
        Dim connectionType As String = selectedRow("ConnectionType").ToString()

        ' Only "Access" rows can be repointed; other known types get an information message, and
        ' an unrecognised type shows its stored value.
        Select Case connectionType
            Case "Access"
                ' Show file dialog to select Access database
                Dim openFileDialog As New DevExpress.XtraEditors.XtraOpenFileDialog()
                openFileDialog.Filter = "Access Database (*.accdb)|*.accdb|Access 97-2003 (*.mdb)|*.mdb"
                openFileDialog.Title = "Select Access Database"

                If openFileDialog.ShowDialog() = DialogResult.OK Then
                    Dim dbPath As String = openFileDialog.FileName
                    Dim connectionString As String = ""

                    ' Build connection string
                    connectionString = "Provider=Microsoft.ACE.OLEDB.16.0;Data Source=" & dbPath & ";"

                    ' Test connection
                    Using conn As New OleDb.OleDbConnection(connectionString)
                        Try
                            ' The row keeps its old string unless the newly chosen file opens, so
                            ' a failed choice changes nothing.
                            conn.Open()

                            ' Update the selected row with new connection string
                            selectedRow("ConnectionString") = connectionString
                            UpdateDataConn()

                            XtraMessageBox.Show("Connection updated successfully.", "Success")
                        Catch ex As Exception
                            XtraMessageBox.Show("Error: " & ex.Message, "Connection Failed")
                        End Try
                    End Using
                End If
            Case "SQL Server"
                XtraMessageBox.Show("Updating SQL Server connections is not yet implemented.", "Information")
            Case "MySQL"
                XtraMessageBox.Show("Updating MySQL connections is not yet implemented.", "Information")
            Case Else
                XtraMessageBox.Show("Unknown connection type: " & connectionType, "Error")
        End Select
        End If
    End Sub

    Private Sub btnAddConnection_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddConnection.ItemClick
        Dim sqlDataSource1 As New SqlDataSource()
        Dim context As New ConfigureConnectionContext()
        context.Options = SqlWizardOptions.QueryBuilderLight
        ' Never keeps credentials out of what the wizard saves.
        context.DatabaseCredentialsSavingBehavior = SensitiveInfoSavingBehavior.Never

        ' Returns False when the wizard is cancelled, and nothing is shown.
        Dim result As Boolean = SqlDataSourceUIHelper.ConfigureConnection(sqlDataSource1, context)
        If result Then
            ' The result is looked up by connection name in the application configuration; if it
            ' is not found, an empty string is shown, and dtDataConn is not changed either way.
            Dim connSettings As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(sqlDataSource1.ConnectionName)
            Dim connString As String = If(connSettings Is Nothing, String.Empty, connSettings.ConnectionString)
            XtraMessageBox.Show("Connection configured successfully. Connection String: " & connString, "Success")
        End If
    End Sub


End Class
