Imports MySqlConnector
Imports System.Net.Mail
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors
Imports CaltaBex

Module devart_mysql

    Public Sub LoadData(ByRef DS As DataSet, ByRef DT As DataTable, ByRef TA As MySqlDataAdapter, ByVal sql As String, ByVal table As String, Optional ByRef LoadData As Boolean = True)

        Using cn = New MySqlConnection(csPrirolio)
            cn.Open()
            ' The schema and adapter are built only on the first call. Later calls reuse TA and
            ' its original command on this connection, so sql is ignored.
            If DT.Columns.Count = 0 Then
                Dim cmd = New MySqlCommand(sql, cn)
                TA = New MySqlDataAdapter(cmd)
                ' OverwriteChanges makes generated updates match on key only, so the last write
                ' wins.
                Dim cb As New MySqlCommandBuilder(TA) With {
                    .ConflictOption = ConflictOption.OverwriteChanges
                }
                DT = DS.Tables.Add(table)
                TA.FillSchema(DT, SchemaType.Source)
                If LoadData Then TA.Fill(DT)
            Else
                TA.SelectCommand.Connection = cn
                If LoadData Then TA.Fill(DT)

            End If
            ' cn is disposed at End Using: later updates go through a connection of the adapter's own.
            TA.SelectCommand.Connection = New MySqlConnection(csPrirolio)
        End Using


    End Sub


    Public Sub LoadDataTableCmd(ByRef ta As MySqlDataAdapter, ByRef cmd As MySqlCommand, ByRef dt As DataTable, Optional ByVal FillData As Boolean = False)
        ta = New MySqlDataAdapter(cmd)
        Dim cb As New MySqlCommandBuilder(ta) With {
            .ConflictOption = ConflictOption.OverwriteChanges
        }
        ' Both branches load the schema; FillData only adds rows.
        If FillData Then
            ta.FillSchema(dt, SchemaType.Source)
            ta.Fill(dt)
        Else
            ta.FillSchema(dt, SchemaType.Source)
        End If
    End Sub

    ''' <summary>
    ''' LoadData for a table whose primary key is keyColumns (several columns, as in LoadDataMulKeys).
    ''' The DataTable is named after the table that follows FROM in sql.
    ''' </summary>
    Public Sub LoadData(ByRef DS As DataSet, ByRef DT As DataTable, ByRef TA As MySqlDataAdapter, ByVal sql As String, ByVal keyColumns() As String)
        Dim table As String = System.Text.RegularExpressions.Regex.Match(sql, "\bFROM\s+`?(\w+)", System.Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value
        LoadData(DS, DT, TA, sql, table)
        Dim dtKeys As DataTable = DT
        DT.PrimaryKey = keyColumns.Select(Function(column) dtKeys.Columns(column)).ToArray()
    End Sub
End Module
