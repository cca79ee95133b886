' Reads button and command definitions from the MySQL database behind csPrirolio and adds one
' large ribbon button per enabled assignment to a form's ribbon. A click runs that button's
' commands in order. SetupPrirolioCommands stores each button's database id in its Tag, and
' CommandItemClick reads it back. CommandItemClick then sends each command by connection type and
' command type id to the Execute helpers, a grid dialog or InsertAccessFromDataTable. The MySQL
' helpers set session variables holding the current user on the same connection before each
' statement. The module-level selected ids feed stored-procedure commands, so they must be filled
' before such a button is clicked.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports System.Data.OleDb
Imports MySqlConnector
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports DevExpress.XtraEditors
Imports CaltaBex

''' <summary>
''' Builds ribbon buttons for each form from the command tables in the Prirolio MySQL database
''' (csPrirolio), and runs a button's commands when it is clicked.
''' </summary>
Module modCommands_Winforms

    ''' <summary>
    ''' Holds the id being processed while the stored-procedure loop in CommandItemClick runs, and
    ''' keeps the last processed id after it. It starts as Nothing.
    ''' </summary>
    Public _selectedId As Integer?
    ''' <summary>
    ''' Ids that a type 5 stored-procedure command is run for, one call per id. When the list is
    ''' empty the procedure is not called at all.
    ''' </summary>
    Public _selectedIds As New List(Of Integer)

    ''' <summary>
    ''' Each row of the query becomes a new button, so calling this twice for the same ribbon adds
    ''' duplicate buttons. Pages and groups are reused by their text.
    ''' </summary>
    Public Sub SetupPrirolioCommands(formName As String, rib As RibbonControl)

        ' Lists every enabled button assigned to the form with its page, group and caption.
        ' Commands are not read here, so a button with no enabled commands still appears.
        Dim sql As String = "
SELECT cb.id, f.name AS formname,
cb.ribbon_page,cb.ribbon_page_group,cb.button_display_text

 FROM command_button_assignments cba 
 JOIN command_buttons cb ON cba.command_button_id = cb.id
JOIN forms f ON cba.form_id = f.id

WHERE f.name=@formName AND cb.is_enabled=1

        "
        Dim dt As New DataTable
        Using cn As New MySqlConnector.MySqlConnection(csPrirolio)
            Using cmd As New MySqlConnector.MySqlCommand(sql, cn)
                cmd.Parameters.Add("@formName", MySqlConnector.MySqlDbType.VarString).Value = formName
                Using da As New MySqlConnector.MySqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
            End Using
        End Using

        If dt.Rows.Count > 0 Then
            ' Pages and groups are matched by text ignoring case, so rows naming "Tools" and
            ' "tools" share one page. Missing ones are appended in the order the rows first name
            ' them.
            For Each row In dt.Rows
                'create ribbon pages and groups if they don't exist and add buttons to the ribbon control as needed
                Dim page As RibbonPage = GetOrCreateRibbonPage(rib, row("ribbon_page").ToString())
                Dim group As RibbonPageGroup = GetOrCreateRibbonPageGroup(page, row("ribbon_page_group").ToString())
                Dim id As Integer = CInt(row("id"))
                Dim txt As String = row("button_display_text").ToString()
                Dim btn As BarButtonItem = rib.Items.CreateButton(txt)
                With btn
                    ' Taking the id from the ribbon's manager keeps it distinct from the ids of
                    ' the ribbon's other items.
                    .Id = rib.Manager.GetNewItemId()
                    .Name = "command_button_" & id
                    .RibbonStyle = RibbonItemStyles.SmallWithText
                    .RibbonStyle = RibbonItemStyles.Large
                End With

                ' The Tag id is the only link back to the button's commands. CommandItemClick
                ' reads it with CInt and queries by it.
                btn.Tag = id
                AddHandler btn.ItemClick, AddressOf CommandItemClick
                group.ItemLinks.Add(btn)
            Next
        End If

    End Sub
    ''' <summary>
    ''' Returns the first page whose text equals pageText ignoring case. When none matches, a new
    ''' page is added at the end and returned.
    ''' </summary>
    Private Function GetOrCreateRibbonPage(ribbon As RibbonControl, pageText As String) As RibbonPage
        Dim page = ribbon.Pages.Cast(Of RibbonPage)().FirstOrDefault(Function(p) String.Equals(p.Text, pageText, StringComparison.OrdinalIgnoreCase))
        If page Is Nothing Then
            page = New RibbonPage(pageText)
            ribbon.Pages.Add(page)
        End If
        Return page
    End Function
    ''' <summary>
    ''' Searches only the given page, so groups with the same name on different pages stay separate.
    ''' </summary>
    Private Function GetOrCreateRibbonPageGroup(page As RibbonPage, groupText As String) As RibbonPageGroup
        Dim group = page.Groups.Cast(Of RibbonPageGroup)().FirstOrDefault(Function(g) String.Equals(g.Text, groupText, StringComparison.OrdinalIgnoreCase))
        If group Is Nothing Then
            group = New RibbonPageGroup(groupText)
            page.Groups.Add(group)
        End If
        Return group
    End Function
    ''' <summary>
    ''' Runs every enabled command of the clicked button in sort order while a wait form is shown. A
    ''' failing command shows its message and stops the remaining ones. Closing an Access result
    ''' grid without OK, or an Access select that has no insert_table, also stops them. Afterwards
    ''' the host form's OnFormActivated is called if it has one.
    ''' </summary>
    Public Sub CommandItemClick(sender As Object, e As ItemClickEventArgs)

        ' One handler serves all buttons, and the click arrives with the ribbon's bar manager as
        ' sender. The host form is reached through the manager's ribbon.
        Dim mgr As RibbonBarManager = TryCast(sender, RibbonBarManager)
        Dim rib As RibbonControl = mgr.Ribbon
        Dim frm As Form = rib.FindForm
        ' Returns one row per enabled command on the button, in ca.sort_order. A command with no
        ' itdataconn row gets a null ConnectionType. If the button is assigned to several forms,
        ' only the form with the lowest id is joined, so each command is returned once.
        Dim sql As String = "
SELECT c.id,c.name AS commandname,f.name AS formname,
cb.ribbon_page,cb.ribbon_page_group,cb.button_display_text,
c.command_text,c.display_text,dc.ConnectionType,dc.ConnectionString,c.command_type_id,c.insert_table,c.show_grid

 FROM commands c

JOIN command_assignments ca ON c.id = ca.command_id
JOIN command_buttons cb ON ca.command_button_id = cb.id
JOIN command_button_assignments cba ON cb.id = cba.command_button_id
JOIN forms f ON cba.form_id = f.id
LEFT JOIN itdataconn dc ON c.connection_id=dc.ConnectionId

WHERE cb.Id=@buttonId AND c.is_enabled=1
AND cba.form_id = (SELECT MIN(cba2.form_id) FROM command_button_assignments cba2 WHERE cba2.command_button_id = cb.id)

ORDER BY 
ca.sort_order ASC
"
        Dim dt As New DataTable
        ' The Tag holds the command_buttons id that SetupPrirolioCommands stored.
        Dim piId As Integer = CInt(e.Item.Tag)
        Using cn As New MySqlConnector.MySqlConnection(csPrirolio)
            Using cmd As New MySqlConnector.MySqlCommand(sql, cn)
                cmd.Parameters.Add("@buttonId", MySqlConnector.MySqlDbType.Int32).Value = piId
                Using da2 As New MySqlConnector.MySqlDataAdapter(cmd)
                    da2.Fill(dt)
                End Using
            End Using
        End Using
        For Each r As Object In dt.Rows

            Dim cname As String = r("commandname").ToString()
            Dim cdisplay As String = r("display_text").ToString()
            Dim ctext As String = r("command_text").ToString()
            Dim [ctype] As String
            Dim cconn As String
            Dim ctypeId As Integer
            ' A null show_grid counts as False, so an Access select then goes straight to the
            ' insert without showing rows.
            Dim cshowgrid = If(IsDBNull(r("show_grid")), False, Convert.ToBoolean(r("show_grid")))
            Dim cinsert As String
            ' With no connection row, the command runs as MySQL against the Prirolio database.
            If r("ConnectionType") Is DBNull.Value Then
                cconn = csPrirolio
                [ctype] = "MySQL"
            Else
                cconn = r("ConnectionString").ToString()
                [ctype] = r("ConnectionType").ToString()
            End If
            ctypeId = Convert.ToInt32(r("command_type_id"))
            ' A new wait form is started per command. Branches that open a window stop it first,
            ' and the final StopWaitForm closes whichever is still open.
            bidcrm.StartWaitForm("Executing: " & cname, "Loading...")
            Try
                Select Case [ctype]
                    Case "SQL" 'SQL Server
                        ExecuteSqlCommand(cconn, ctext)
                    Case "Access"
                        Select Case ctypeId
                            ' Access type 1 runs command_text against the Prirolio MySQL database,
                            ' not cconn. It can show the rows modally and then copies them into
                            ' the Access table named in insert_table, using cconn only for that
                            ' insert.
                            Case 1 'select
                                If cshowgrid Then
                                    Dim dt2 As New DataTable
                                    Using cn As New MySqlConnector.MySqlConnection(csPrirolio)
                                        Using cmd As New MySqlConnector.MySqlCommand(ctext, cn)
                                            cn.Open()
                                            Using dr = cmd.ExecuteReader
                                                dt2.Load(dr)
                                            End Using
                                        End Using
                                    End Using
                                    Dim diag As New diaGrid
                                    diag.grcDialog.DataSource = dt2
                                    diag.dgvGrid.ViewCaption = cname
                                    diag.Text = "Results for: " & cdisplay
                                    bidcrm.StopWaitForm()
                                    diag.ShowDialog()

                                    ' OK continues to the insert with a fresh wait form. Any other
                                    ' result ends the whole loop, skipping the insert and every
                                    ' later command.
                                    If diag.DialogResult = DialogResult.OK Then
                                        bidcrm.StartWaitForm("Prirolio", "Loading...")
                                    Else
                                        Exit For
                                    End If

                                End If
                                ' Without insert_table the rows are only viewed, and Exit For also
                                ' skips every later command of the button.
                                If r("insert_table") Is DBNull.Value Then
                                    Exit For
                                End If
                                cinsert = r("insert_table").ToString()
                                ' The query is run again because dt2 exists only when show_grid is
                                ' set.
                                Dim dtInsert As New DataTable
                                Using cn As New MySqlConnector.MySqlConnection(csPrirolio)
                                    Using cmd As New MySqlConnector.MySqlCommand(ctext, cn)
                                        cn.Open()
                                        Using dr = cmd.ExecuteReader
                                            dtInsert.Load(dr)
                                        End Using
                                    End Using
                                End Using
                                ' InsertAccessFromDataTable opens this connection itself, and the
                                ' Using closes it afterwards.
                                Using accCn As New OleDbConnection(cconn)
                                    InsertAccessFromDataTable(cinsert, dtInsert, accCn)
                                End Using
                            ' Access type 4 loads command_text's result from the Access database
                            ' and passes the grid to bidcrm.OpenForm, captioned with the button
                            ' text, instead of showing a modal dialog.
                            Case 4
                                Dim dtResult As New DataTable
                                Using cn As New OleDbConnection(cconn)
                                    cn.Open()
                                    Using da As New OleDbDataAdapter(ctext, cn)
                                        da.Fill(dtResult)
                                    End Using
                                End Using

                                Dim diag = New diaGrid()
                                diag.grcDialog.DataSource = dtResult
                                diag.Text = "Results for: " & cdisplay
                                diag.dgvGrid.ViewCaption = cname
                                bidcrm.StopWaitForm()
                                bidcrm.OpenForm(diag, e.Item.Caption)

                            ' Every Access type id other than 1 and 4 runs as a non-query.
                            Case Else ' execute
                                ExecuteAccessCommand(cconn, ctext)
                        End Select

                    Case "MySQL"
                        Select Case ctypeId
                            ' Types 2 and 3 both run as non-queries with the audit variables set.
                            Case 2 'update
                                ExecuteMySqlCommand(cconn, ctext)
                            Case 3
                                ExecuteMySqlCommand(cconn, ctext)
                            Case 4 'select grid
                                Dim dtResult As New DataTable
                                Using cn As New MySqlConnector.MySqlConnection(cconn)
                                    Using cmd As New MySqlConnector.MySqlCommand(ctext, cn)
                                        cn.Open()
                                        Using dr = cmd.ExecuteReader
                                            dtResult.Load(dr)
                                        End Using
                                    End Using
                                End Using

                                Dim diag = New diaGrid()
                                diag.grcDialog.DataSource = dtResult
                                diag.Text = "Results for: " & cdisplay
                                bidcrm.StopWaitForm()
                                bidcrm.OpenForm(diag, e.Item.Caption)
                                ExecuteMySqlCommand(cconn, ctext)

                            Case 5 'execute stored procedure
                                ' Calls the procedure once per selected id as @p_id, keeping only
                                ' the last scalar. With ids 7, 8 and 9 the message says "3 records
                                ' processed.". With one id it shows that scalar's text, or "No
                                ' result returned" when the text is empty. With no ids it also
                                ' shows "No result returned".
                                Dim processedCount As Integer = 0
                                Dim result As String = String.Empty
                                For Each i In _selectedIds
                                    _selectedId = i
                                    Dim pId As New MySqlParameter("@p_id", MySqlConnector.MySqlDbType.Int32) With {.Value = _selectedId.Value}
                                    result = Convert.ToString(ExecuteMySqlStoredProcedure(cconn, ctext, pId))
                                    processedCount += 1
                                Next
                                If processedCount > 1 Then
                                    result = processedCount.ToString() & " records processed."
                                ElseIf result = String.Empty Then
                                    result = "No result returned"
                                Else

                                End If

                                bidcrm.StopWaitForm()
                                XtraMessageBox.SmartTextWrap = True
                                XtraMessageBox.Show("Stored procedure executed successfully. Result: " & result, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End Select
                    ' Any other connection type reports an error, and the loop goes on to the next
                    ' command.
                    Case Else
                        bidcrm.StopWaitForm()
                        XtraMessageBox.Show("Unsupported connection type: " & [ctype], "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Select
            Catch ex As Exception
                ' An error from any branch closes the wait form, reports the message and skips the
                ' remaining commands.
                bidcrm.StopWaitForm()
                XtraMessageBox.SmartTextWrap = True
                XtraMessageBox.Show("Error executing command: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit For
            End Try
        Next
        If frm IsNot Nothing Then
            Try
                ' This is a late-bound call. A form without OnFormActivated raises an error that
                ' the empty Catch discards.
                With CObj(frm)
                    .OnFormActivated()
                End With
            Catch ex As Exception

            End Try

        End If
        ' Closes the wait form left open by branches that never stop it, such as the non-query
        ' ones.
        bidcrm.StopWaitForm()


    End Sub
    ''' <summary>
    ''' Runs sql on SQL Server as a non-query on its own connection. Callers here pass no
    ''' parameters, which gives an empty array that AddRange accepts.
    ''' </summary>
    Public Sub ExecuteSqlCommand(ByVal connectionString As String, ByVal sql As String, ByVal ParamArray parameters() As System.Data.SqlClient.SqlParameter)
        Using cn As New SqlConnection(connectionString)
            Using cmd As New SqlCommand(sql, cn)
                cmd.CommandType = System.Data.CommandType.Text

                If parameters IsNot Nothing Then
                    cmd.Parameters.AddRange(parameters)
                End If

                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' OleDb binds parameters by position, so any passed here must follow the order of the ? marks
    ''' in sql.
    ''' </summary>
    Public Sub ExecuteAccessCommand(ByVal connectionString As String, ByVal sql As String, ByVal ParamArray parameters() As System.Data.OleDb.OleDbParameter)
        Using cn As New OleDbConnection(connectionString)
            Using cmd As New OleDbCommand(sql, cn)
                cmd.CommandType = System.Data.CommandType.Text

                If parameters IsNot Nothing Then
                    cmd.Parameters.AddRange(parameters)
                End If
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
    Public Sub ExecuteMySqlCommand(ByVal connectionString As String, ByVal sql As String, ByVal ParamArray parameters() As MySqlConnector.MySqlParameter)
        Using connection As New MySqlConnector.MySqlConnection(connectionString)
            connection.Open()

            ' --- Audit setup ----------------------------------------
            Using cmd2 As New MySqlConnector.MySqlCommand()
                cmd2.Connection = connection
                cmd2.CommandText = "
            SET @app_userid = @userid;
            SET @app_username = @username;
        "
                cmd2.Parameters.AddWithValue("@userid", CurUserId)
                cmd2.Parameters.AddWithValue("@username", CurUserName)
                cmd2.ExecuteNonQuery()
            End Using

            Using command As New MySqlConnector.MySqlCommand(sql, connection)
                If parameters IsNot Nothing AndAlso parameters.Length > 0 Then
                    command.Parameters.AddRange(parameters)
                End If
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Uses the same audit setup as ExecuteMySqlCommand, then calls procedureName as a stored
    ''' procedure. It returns the first column of the first result row, and returns Nothing for a
    ''' DBNull value or when no row comes back.
    ''' </summary>
    Public Function ExecuteMySqlStoredProcedure(ByVal connectionString As String, ByVal procedureName As String, ByVal ParamArray parameters() As MySqlConnector.MySqlParameter) As Object
        Using connection As New MySqlConnector.MySqlConnection(connectionString)
            connection.Open()

            ' --- Audit setup ----------------------------------------
            Using cmd2 As New MySqlConnector.MySqlCommand()
                cmd2.Connection = connection
                cmd2.CommandText = "
            SET @app_userid = @userid;
            SET @app_username = @username;
        "
                cmd2.Parameters.AddWithValue("@userid", CurUserId)
                cmd2.Parameters.AddWithValue("@username", CurUserName)
                cmd2.ExecuteNonQuery()
            End Using

            ' --- Actual stored procedure call -----------------------
            Using command As New MySqlConnector.MySqlCommand(procedureName, connection)
                command.CommandType = System.Data.CommandType.StoredProcedure
                If parameters IsNot Nothing AndAlso parameters.Length > 0 Then
                    command.Parameters.AddRange(parameters)
                End If
                Dim result = command.ExecuteScalar()
                If result Is DBNull.Value Then
                    Return Nothing
                Else
                    Return result
                End If
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Inserts each row of dt into an Access table with one INSERT that is reused per row.
    ''' AutoIncrement columns are skipped both in the column list and when adding values, so the
    ''' positional ? marks line up. For example, columns Id (AutoIncrement), Name and Qty give
    ''' INSERT INTO [T] ([Name],[Qty]) VALUES (?,?). The method opens conn itself, so conn must
    ''' arrive closed.
    ''' </summary>
    Public Sub InsertAccessFromDataTable(tableName As String, dt As DataTable, conn As OleDbConnection)
        ' An empty table returns before conn is opened.
        If dt.Rows.Count = 0 Then Exit Sub

        Using cmd As New OleDbCommand()
            Dim colNames As New List(Of String)()
            Dim paramNames As New List(Of String)()

            For Each col As DataColumn In dt.Columns
                If col.AutoIncrement Then Continue For
                colNames.Add($"[{col.ColumnName}]")
                paramNames.Add("?")
            Next

            cmd.CommandText =
                $"INSERT INTO [{tableName}] ({String.Join(",", colNames)}) " & $"VALUES ({String.Join(",", paramNames)})"

            cmd.Connection = conn
            conn.Open()

            For Each row As DataRow In dt.Rows
                ' Values are bound again for each row. OleDb ignores the @ names and binds by
                ' order.
                cmd.Parameters.Clear()

                For Each col As DataColumn In dt.Columns
                    If col.AutoIncrement Then Continue For

                    Dim val = row(col.ColumnName)

                    If IsDBNull(val) Then
                        cmd.Parameters.AddWithValue($"@{col.ColumnName}", DBNull.Value)
                    Else
                        cmd.Parameters.AddWithValue($"@{col.ColumnName}", val)
                    End If
                Next

                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub
    ''' <summary>
    ''' Returns the word after the first FROM table name, with or without AS, or an empty string if
    ''' there is none. "FROM orders o WHERE" gives "o", while in "FROM orders WHERE" the lookahead
    ''' rejects WHERE and the result is empty. Only plain word names match, so a bracketed or dotted
    ''' table name may give no alias.
    ''' </summary>
    Public Function GetTableAlias(sql As String) As String
        Dim pattern = "FROM\s+[A-Za-z0-9_]+\s+(?:AS\s+)?(?!(?:WHERE|JOIN|INNER|LEFT|RIGHT|FULL|CROSS|OUTER|ON|GROUP|ORDER|HAVING|LIMIT|UNION)\b)([A-Za-z0-9_]+)"
        Dim match = Regex.Match(sql, pattern, RegexOptions.IgnoreCase)

        If match.Success Then
            Return match.Groups(1).Value
        End If
        Return String.Empty
    End Function
End Module
