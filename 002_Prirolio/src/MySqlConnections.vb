' Holds shared DataTables, adapters and commands for the forms, plus helpers that each open a
' short-lived MySQL connection from csPrirolio to fill a table, count rows, find the next number
' in a series or update rates. The longest path copies an in-memory DataTable into a new staging_
' table. The user's name is sanitized and checked, and any old table with that name is dropped. A
' CREATE TABLE is then built column by column with mapped types, and rows go in through one reused
' parameterized INSERT inside a transaction. Several helpers overwrite the shared strSQL and
' maxValue fields, so those fields reflect whichever helper ran last. Table and field names are
' joined into SQL text, while values are passed as parameters, except in the helpers that join
' integer ids and defaults directly.
Imports DevExpress.Dashboard.Designer.Native
Imports DevExpress.Office.Utils
Imports System.Text
Imports MySqlConnector
Imports CaltaBex

''' <summary>
''' Shared tables, adapters and helpers. Each helper opens its own connection from csPrirolio and
''' closes it when its Using block ends.
''' </summary>
Module MySqlConnections
    Public port As String
    Public AlvariaTunnel As Integer
    Public jbaConn As MySqlConnector.MySqlConnection
    Public jbaCmd As MySqlConnector.MySqlCommand
    Public sysCmd As MySqlConnector.MySqlCommand
    Public prjConnString As String
    Public dcPrirolioSystemAlvariaString As String
    Public addConnString As String
    ''' <summary>
    ''' Shared SQL text: GetRecordCountByValue, GetApprovedCORCountByPrj and GetMaxValueforGroup
    ''' each overwrite it, so it holds the last statement any of them built.
    ''' </summary>
    Public strSQL As String
    ''' <summary>
    ''' Written by GetMaxValueByProject and GetMaxValueforGroup as part of computing their results;
    ''' GetMaxValue declares a local of the same name and leaves this field untouched.
    ''' </summary>
    Public maxValue As Integer

    Public DS_AddMaster As New DataSet

    Public dt_prjbids As New DataTable
    Public ta_prjbids As New MySqlConnector.MySqlDataAdapter
    Public DT_AddCoCn As New DataTable
    Public TA_AddCoCn As New MySqlConnector.MySqlDataAdapter
    Public cmd_AddCoCn_Update As New MySqlConnector.MySqlCommand
    Public DT_AddCoMa As New DataTable
    Public TA_AddCoMa As New MySqlConnector.MySqlDataAdapter
    Public cmd_AddCoMa_Update As New MySqlConnector.MySqlCommand

    Public dtVendorResources As New DataTable
    Public taVendorResources As New MySqlDataAdapter
    Public dtVendorLocations As New DataTable
    Public taVendorLocations As New MySqlDataAdapter

    Public DT_AddCnEm As New DataTable
    Public TA_AddCnEm As New MySqlConnector.MySqlDataAdapter
    Public cmd_AddCnEm_Update As New MySqlConnector.MySqlCommand
    Public DT_AddCnPh As New DataTable
    Public TA_AddCnPh As New MySqlConnector.MySqlDataAdapter
    Public cmd_AddCnPh_Update As New MySqlConnector.MySqlCommand
    Public DT_AddCoLi As New DataTable
    Public TA_AddCoLi As New MySqlConnector.MySqlDataAdapter
    Public cmd_AddCoLi_Update As New MySqlConnector.MySqlCommand
    Public DT_addCoTde As New DataTable
    Public TA_addCoTde As New MySqlConnector.MySqlDataAdapter
    Public cmd_AddCoTde_Update As New MySqlConnector.MySqlCommand
    Public DT_AddCoPrjOwn As New DataTable
    Public TA_AddCoPrjOwn As New MySqlConnector.MySqlDataAdapter
    Public DT_Projects As New DataTable

    Public DT_DefConditions As New DataTable
    Public TA_DefConditions As New MySqlDataAdapter
    Public DT_DefExclusions As New DataTable
    Public TA_DefExclusions As New MySqlDataAdapter
    Public DT_PrjProCondImport As New DataTable
    Public TA_PrjProCondImport As New MySqlDataAdapter
    Public DT_PrjProExcImport As New DataTable
    Public TA_PrjProExcImport As New MySqlDataAdapter

    Public dt_cmopaybidres_items As New DataTable
    Public ta_cmopaybidres_items As New MySqlConnector.MySqlDataAdapter
    Public parCmoPayBidResItems_CmoPayLibId As New MySqlConnector.MySqlParameter
    Public parPrjcnPrj As MySqlConnector.MySqlParameter
    Public parPrjcnContact As MySqlConnector.MySqlParameter
    Public DS_Inspections As New DataSet
    Public DT_Inspections As New DataTable
    Public TA_Inspections As New MySqlConnector.MySqlDataAdapter
    Public cmd_Inspections_Update As New MySqlConnector.MySqlCommand
    Public sqlCmoPayBidRes_Items As String
    Public parameterField As String
    Public parameter As String

    ' For Checking when datarows were last changed
    ' This change will use version field to keep editing from causing locks.
    Public updateStamp As Date
    Public updateUser As Integer
    Public lastUpdate As Date

    ' common tables
    Public DT_ModulesView As New DataTable
    Public TA_ModulesView As New MySqlConnector.MySqlDataAdapter
    Public DT_FormGroups As New DataTable
    Public DT_FormTasks As New DataTable

    ' Setup Parameters and avoid errors. type
    ' Pass parameter.

    Public Sub ParSetup(ByRef par As MySqlParameter, parName As String, parDataType As MySqlConnector.MySqlDbType, parValue As Object)
        par.ParameterName = parName
        par.MySqlDbType = parDataType
        par.Direction = ParameterDirection.Input
        par.Value = parValue
    End Sub

    Public fillTable As Boolean = True

    ''' <summary>
    ''' Renders a Date in MySQL DATETIME text form with a 24-hour clock, so 2:07:09 PM appears as
    ''' 14:07:09 after the date part, and fractional seconds are dropped. No return type is
    ''' declared, so the string comes back as Object.
    ''' </summary>
    Public Function DateTimeMySqlFormat(dateToFormat As Date)
        DateTimeMySqlFormat = dateToFormat.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

    ''' <summary>
    ''' The signature fits a DataTable RowChanged handler, and it stamps RowVersion with the current
    ''' local time as MySQL text. Any error, such as a table without a RowVersion column, is
    ''' swallowed so the row change still completes.
    ''' </summary>
    Sub Row_Changed(sender As Object, e As DataRowChangeEventArgs)
        Try
            e.Row.Item("RowVersion") = DateTimeMySqlFormat(Now())
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Replaces DT's rows with the result of sql. Clearing first keeps rows from piling up across
    ''' reloads, and the adapter keeps sql as its SelectCommand afterwards. DT is renamed to table
    ''' before the fill.
    ''' </summary>
    Public Sub LoadDataSimple(ByRef DT As DataTable, ByRef TA As MySqlDataAdapter, sql As String, table As String)
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            DT.Clear()
            Dim cmd As New MySqlCommand(sql, dc)
            TA.SelectCommand = cmd
            DT.TableName = table
            TA.Fill(DT)
        End Using
    End Sub

    ''' <summary>
    ''' Counts rows where field equals value. Table and field are pasted into the SQL text, so they
    ''' must be valid identifiers, while value is sent as a parameter. COUNT(*) yields 0 when
    ''' nothing matches, and the Integer result is returned as Object.
    ''' </summary>
    Public Function GetRecordCountByValue(table As String, field As String, value As Object) As Object
        Dim recordCount As Integer
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            strSQL = "SELECT IFNULL(COUNT(*),0) FROM " & table &
                            " WHERE " & field & " = @value"
            Dim cmd As New MySqlCommand(strSQL, dc)
            cmd.Parameters.AddWithValue("@value", value)
            recordCount = cmd.ExecuteScalar()
        End Using
        Return recordCount
    End Function

    ''' <summary>
    ''' Returns the created table name, or an empty string when the user cancels or any check fails,
    ''' so callers can test for String.Empty. Unless importRows is False, every row of sourceTable
    ''' is copied after the table is created.
    ''' </summary>
    Public Function CreateStagingMySqlTableFromDataTable(sourceTable As DataTable, Optional importRows As Boolean = True) As String
        If sourceTable Is Nothing Then
            DevExpress.XtraEditors.XtraMessageBox.Show("No data table was provided.", "Create Staging Table",
                                                       MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return String.Empty
        End If

        If sourceTable.Columns.Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("The selected data table does not contain any columns.", "Create Staging Table",
                                                       MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return String.Empty
        End If

        Dim requestedTableName As String = DevExpress.XtraEditors.XtraInputBox.Show(
            "Enter a table name. The table will be created with the staging_ prefix.", "Create Staging Table", "")

        If String.IsNullOrWhiteSpace(requestedTableName) Then
            Return String.Empty
        End If

        ' The trimmed input keeps only letters, digits and underscores, so "Bid List-2" becomes
        ' "staging_BidList2".
        Dim tableName As String = "staging_" & SanitizeMySqlIdentifier(requestedTableName.Trim())

        ' A result equal to the bare prefix means sanitizing removed every character, as happens
        ' with an input of "--".
        If tableName = "staging_" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please enter a table name that contains at least one letter, number, or underscore.",
                                                       "Create Staging Table", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return String.Empty
        End If

        ' MySQL identifiers allow at most 64 characters; with the 8-character prefix, at most 56
        ' sanitized characters fit.
        If tableName.Length > 64 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("The staging table name must be 64 characters or less after adding the staging_ prefix.",
                                                       "Create Staging Table", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return String.Empty
        End If

        ' The Finally below closes the wait form even when the drop, create or insert throws; the
        ' success message shows only if all of them completed.
        StartWaitForm("Creating staging table...", "Loading...")
        Try

        ' The drop runs on its own connection, outside the later transaction, so any table with
        ' this name is removed before the new definition is sent.
        Dim dropSql As String = "DROP TABLE IF EXISTS " & QuoteMySqlIdentifier(tableName) & ";"
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            Using cmd As New MySqlConnector.MySqlCommand(dropSql, dc)
                cmd.ExecuteNonQuery()
            End Using
        End Using

        Dim columnNames As New List(Of String)
        ' The comparison ignores case, so columns such as "Rate" and "rate" get distinct names.
        ' columnNames keeps the names in source column order, which InsertStagingRows relies on.
        Dim usedColumnNames As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Dim createSql As New StringBuilder()
        createSql.AppendLine("CREATE TABLE " & QuoteMySqlIdentifier(tableName) & " (")

        For i As Integer = 0 To sourceTable.Columns.Count - 1
            Dim sourceColumn As DataColumn = sourceTable.Columns(i)
            Dim columnName As String = GetUniqueStagingColumnName(sourceColumn.ColumnName, usedColumnNames, i)
            columnNames.Add(columnName)

            createSql.Append("    ")
            createSql.Append(QuoteMySqlIdentifier(columnName))
            createSql.Append(" ")
            createSql.Append(GetMySqlColumnType(sourceColumn))
            ' Every column definition except the last is followed by a comma, which keeps the
            ' CREATE TABLE syntax valid.
            If i < sourceTable.Columns.Count - 1 Then
                createSql.Append(",")
            End If
            createSql.AppendLine()
        Next

        createSql.AppendLine(") ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;")

        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            ' The create and the inserts share this connection and transaction, and the commit
            ' runs only after every row has been inserted.
            Using transaction As MySqlTransaction = dc.BeginTransaction()
                Using cmd As New MySqlConnector.MySqlCommand(createSql.ToString(), dc, transaction)
                    cmd.ExecuteNonQuery()
                End Using

                If importRows AndAlso sourceTable.Rows.Count > 0 Then
                    InsertStagingRows(sourceTable, tableName, columnNames, dc, transaction)
                End If

                transaction.Commit()
            End Using
        End Using

        Finally
            StopWaitForm()
        End Try

        DevExpress.XtraEditors.XtraMessageBox.Show("Created MySQL staging table " & tableName & ".",
                                                   "Create Staging Table", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return tableName
    End Function

    ''' <summary>
    ''' Keeps underscores and every character that Char.IsLetterOrDigit accepts, which includes
    ''' non-ASCII letters. An input made only of symbols returns an empty string.
    ''' </summary>
    Private Function SanitizeMySqlIdentifier(identifier As String) As String
        Dim sanitized As New StringBuilder()

        For Each character As Char In identifier
            If Char.IsLetterOrDigit(character) OrElse character = "_"c Then
                sanitized.Append(character)
            End If
        Next

        Return sanitized.ToString()
    End Function

    ''' <summary>
    ''' Wraps a name in backticks and doubles any backtick inside it, so a`b becomes `a``b`.
    ''' </summary>
    Private Function QuoteMySqlIdentifier(identifier As String) As String
        Return "`" & identifier.Replace("`", "``") & "`"
    End Function

    ''' <summary>
    ''' Turns a source column name into a unique MySQL column name and records it in usedColumnNames
    ''' before returning. For example, a third column named "#" sanitizes to empty and becomes
    ''' column_3; "2nd" becomes column_2nd because of its leading digit; a second "Rate" becomes
    ''' Rate_1 and a third becomes Rate_2.
    ''' </summary>
    Private Function GetUniqueStagingColumnName(requestedColumnName As String, usedColumnNames As HashSet(Of String), columnIndex As Integer) As String
        Dim columnName As String = SanitizeMySqlIdentifier(requestedColumnName)

        If String.IsNullOrWhiteSpace(columnName) Then
            columnName = "column_" & (columnIndex + 1).ToString()
        End If

        ' The fallback above guarantees at least one character here, so indexing position 0 is
        ' valid.
        If Char.IsDigit(columnName(0)) Then
            columnName = "column_" & columnName
        End If

        If columnName.Length > 64 Then
            columnName = columnName.Substring(0, 64)
        End If

        Dim uniqueColumnName As String = columnName
        Dim duplicateCount As Integer = 1

        ' Suffixes count up from _1 until the name is unused. The base is shortened so that base
        ' plus suffix stays within 64 characters; for example, a 64-character name with suffix _1
        ' keeps its first 62 characters.
        Do While usedColumnNames.Contains(uniqueColumnName)
            Dim suffix As String = "_" & duplicateCount.ToString()
            Dim maxBaseLength As Integer = 64 - suffix.Length

            If columnName.Length > maxBaseLength Then
                uniqueColumnName = columnName.Substring(0, maxBaseLength) & suffix
            Else
                uniqueColumnName = columnName & suffix
            End If

            duplicateCount += 1
        Loop

        usedColumnNames.Add(uniqueColumnName)

        Return uniqueColumnName
    End Function

    ''' <summary>
    ''' Maps a column's .NET type to a MySQL column type, and GetMySqlParameterType must stay in
    ''' step with it so inserted values match. Strings get VARCHAR only for a MaxLength from 1 to
    ''' 255: 200 gives VARCHAR(200), while the default of -1 or a value of 300 gives TEXT. Unlisted
    ''' types also fall back to TEXT.
    ''' </summary>
    Private Function GetMySqlColumnType(column As DataColumn) As String
        Select Case column.DataType
            Case GetType(String)
                If column.MaxLength > 0 AndAlso column.MaxLength <= 255 Then
                    Return "VARCHAR(" & column.MaxLength.ToString() & ")"
                Else
                    Return "TEXT"
                End If
            Case GetType(Integer)
                Return "INT"
            Case GetType(UInteger)
                Return "INT UNSIGNED"
            Case GetType(Long)
                Return "BIGINT"
            Case GetType(ULong)
                Return "BIGINT UNSIGNED"
            Case GetType(Short)
                Return "SMALLINT"
            Case GetType(UShort)
                Return "SMALLINT UNSIGNED"
            Case GetType(Byte)
                Return "TINYINT UNSIGNED"
            Case GetType(SByte)
                Return "TINYINT"
            Case GetType(Decimal)
                ' Allows 14 digits before the decimal point and 4 after it.
                Return "DECIMAL(18, 4)"
            Case GetType(Double)
                Return "DOUBLE"
            Case GetType(Single)
                Return "FLOAT"
            Case GetType(Boolean)
                Return "BIT"
            Case GetType(Date)
                Return "DATETIME"
            Case GetType(Byte())
                Return "LONGBLOB"
            Case GetType(Guid)
                Return "CHAR(36)"
            Case Else
                Return "TEXT"
        End Select
    End Function

    Private Sub InsertStagingRows(sourceTable As DataTable, tableName As String, columnNames As List(Of String),
                                  dc As MySqlConnection, transaction As MySqlTransaction)
        Dim quotedColumnNames As New List(Of String)
        Dim parameterNames As New List(Of String)

        For i As Integer = 0 To columnNames.Count - 1
            quotedColumnNames.Add(QuoteMySqlIdentifier(columnNames(i)))
            parameterNames.Add("@p" & i.ToString())
        Next

        Dim insertSql As String = "INSERT INTO " & QuoteMySqlIdentifier(tableName) & " (" & String.Join(", ", quotedColumnNames) &
                                  ") VALUES (" & String.Join(", ", parameterNames) & ")"

        Using cmd As New MySqlConnector.MySqlCommand(insertSql, dc, transaction)
            For i As Integer = 0 To sourceTable.Columns.Count - 1
                cmd.Parameters.Add(parameterNames(i), GetMySqlParameterType(sourceTable.Columns(i)))
            Next

            For Each sourceRow As DataRow In sourceTable.Rows
                For i As Integer = 0 To sourceTable.Columns.Count - 1
                    Dim value As Object = sourceRow(i)
                    ' Both Nothing and DBNull are sent as SQL NULL.
                    If value Is Nothing OrElse value Is DBNull.Value Then
                        cmd.Parameters(i).Value = DBNull.Value
                    Else
                        cmd.Parameters(i).Value = value
                    End If
                Next

                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Mirrors GetMySqlColumnType case for case. String is not listed, so it falls through to Text
    ''' along with any unmapped type.
    ''' </summary>
    Private Function GetMySqlParameterType(column As DataColumn) As MySqlConnector.MySqlDbType
        Select Case column.DataType
            Case GetType(Integer)
                Return MySqlConnector.MySqlDbType.Int32
            Case GetType(UInteger)
                Return MySqlConnector.MySqlDbType.UInt32
            Case GetType(Long)
                Return MySqlConnector.MySqlDbType.Int64
            Case GetType(ULong)
                Return MySqlConnector.MySqlDbType.UInt64
            Case GetType(Short)
                Return MySqlConnector.MySqlDbType.Int16
            Case GetType(UShort)
                Return MySqlConnector.MySqlDbType.UInt16
            Case GetType(Byte)
                Return MySqlConnector.MySqlDbType.UByte
            Case GetType(SByte)
                Return MySqlConnector.MySqlDbType.Byte
            Case GetType(Decimal)
                Return MySqlConnector.MySqlDbType.Decimal
            Case GetType(Double)
                Return MySqlConnector.MySqlDbType.Double
            Case GetType(Single)
                Return MySqlConnector.MySqlDbType.Float
            Case GetType(Boolean)
                Return MySqlConnector.MySqlDbType.Bit
            Case GetType(Date)
                Return MySqlConnector.MySqlDbType.DateTime
            Case GetType(Byte())
                Return MySqlConnector.MySqlDbType.Blob
            Case GetType(Guid)
                Return MySqlConnector.MySqlDbType.Guid
            Case Else
                Return MySqlConnector.MySqlDbType.Text
        End Select
    End Function

    ''' <summary>
    ''' Returns one more than the largest value in field, or defStart + 1 when the table has no
    ''' rows: a MAX of 10045 gives 10046, and an empty table gives 10001. Table and field are
    ''' inserted as SQL text. The local maxValue hides the module field, which stays unchanged.
    ''' </summary>
    Public Function GetMaxValue(table As String, field As String, Optional defStart As Integer = 10000)
        Dim maxValue As Integer
        Dim sql As String = "SELECT IFNULL(MAX(" & field & ")," & defStart & " ) AS 'maxvalue' FROM " & table
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            Dim cmd As New MySqlCommand(sql, dc)
            maxValue = cmd.ExecuteScalar()
        End Using
        Return maxValue + 1
    End Function

    ''' <summary>
    ''' Works like GetMaxValue but is limited to one project and change order; ProjectId 12 and
    ''' ChangeOrderId 3 give WHERE PrjMaId=12 AND CorMaId=3. The raw maximum is stored in the
    ''' module-level maxValue before one is added, so that field holds the maximum afterwards.
    ''' </summary>
    Public Function GetMaxValueByProject(ProjectId As Integer, ChangeOrderId As Integer, table As String, field As String, Optional defStart As Integer = 10000)

        Dim sql As String = "SELECT IFNULL(MAX(" & field & ")," & defStart & " ) AS 'maxvalue' FROM " & table & " WHERE PrjMaId=" & ProjectId & " AND CorMaId=" & ChangeOrderId
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            Dim cmd As New MySqlCommand(sql, dc)
            maxValue = cmd.ExecuteScalar()
        End Using
        Return maxValue + 1
    End Function

    ''' <summary>
    ''' Counts change orders of project prjNu whose CorMaStId is 30 or higher, and returns 0 when
    ''' none match. It also overwrites the shared strSQL.
    ''' </summary>
    Public Function GetApprovedCORCountByPrj(prjNu As Integer)
        Dim count As Integer = 0
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            strSQL = "SELECT COUNT(*) FROM corma  WHERE CorMaStId>=30 AND PrjMaId=" & prjNu
            Dim cmd As New MySqlCommand(strSQL, dc)
            count = cmd.ExecuteScalar()
        End Using
        Return count
    End Function
    ''' <summary>
    ''' Only the rows listed in cmoResMaIds (comma-separated CmoResMaId values) are updated, and
    ''' only if their rate still equals oldRate. An empty Note keeps the note they have. Returns the
    ''' number of rows changed: 0 means the rate was changed elsewhere or no row matched.
    ''' </summary>
    Public Function UpdateCmoResRate(cmoResLiId As Integer, prjMaId As Integer, corMaId As Integer, cmoResRate As Decimal, oldRate As Decimal, Note As String, cmoResMaIds As String) As Integer
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            ' FIND_IN_SET matches whole list items, so "3,12" selects ids 3 and 12 but not 1 or 2.
            ' A space after a comma keeps that item from matching. The OldRate condition applies
            ' the change only to rows whose rate has not been changed since it was read.
            Using cmd As New MySqlCommand("UPDATE cmoresma SET CmoResRate=@CmoResRate,CmoResMaNotes=IF(@CmoResMaNotes='',CmoResMaNotes,@CmoResMaNotes) WHERE CmoResLiId=@CmoResLiId AND PrjMaId=@PrjMaId AND CorMaId=@CorMaId AND CmoResRate=@OldRate AND FIND_IN_SET(CmoResMaId, @CmoResMaIds)", dc)
                cmd.Parameters.AddWithValue("@CmoResRate", cmoResRate)
                cmd.Parameters.AddWithValue("@OldRate", oldRate)
                cmd.Parameters.AddWithValue("@CmoResLiId", cmoResLiId)
                cmd.Parameters.AddWithValue("@PrjMaId", prjMaId)
                cmd.Parameters.AddWithValue("@CorMaId", corMaId)
                cmd.Parameters.AddWithValue("@CmoResMaNotes", Note)
                cmd.Parameters.AddWithValue("@CmoResMaIds", cmoResMaIds)
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Returns the next number within one group: MAX(field) over rows whose groupField equals
    ''' groupVaule, plus addValue. When no row matches, MAX returns NULL and defValue is returned
    ''' instead. With existing values 1 to 4 and the default arguments, the result is 5; for an
    ''' empty group it is 1. The result is also left in the module-level maxValue.
    ''' </summary>
    Public Function GetMaxValueforGroup(table As String, field As String, groupField As String, groupVaule As Object,
                                        Optional defValue As Integer = 1, Optional addValue As Integer = 1)


        maxValue = defValue
        Using dc As New MySqlConnection(csPrirolio)
            dc.Open()
            strSQL = "SELECT MAX(" & field & ") FROM " & table & " WHERE " & groupField & "=@groupValue"
            Dim cmd As New MySqlCommand(strSQL, dc)
            cmd.Parameters.AddWithValue("@groupValue", groupVaule)
            If IsDBNull(cmd.ExecuteScalar) Then
            Else
                ' The query runs a second time here to read the value that the null test above
                ' checked.
                maxValue = cmd.ExecuteScalar + addValue
            End If
        End Using
        Return maxValue
    End Function

End Module
