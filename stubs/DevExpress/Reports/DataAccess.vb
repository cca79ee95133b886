' Stand-in for DevExpress (DevExpress.DataAccess, .Sql, .ConnectionParameters, .Excel, .Native.Excel, .UI.Sql, .Wizard):
' only what the project's files use. Queries run through MySqlConnector; Excel sheets are read with ClosedXML.
Imports System.ComponentModel
Imports System.Configuration
Imports MySqlConnector
Imports CP = DevExpress.DataAccess.ConnectionParameters

Namespace DevExpress.DataAccess
    Public Enum DocumentLoadingBehavior
        Prompt
        LoadAsIs
        LoadSafely
    End Enum

    ' A value computed from report parameters, e.g. "?Company".
    Public Class Expression
        Public Property ExpressionString As String
        Public Property ResultType As Type
        Public Sub New(expressionString As String, Optional resultType As Type = Nothing)
            Me.ExpressionString = expressionString : Me.ResultType = resultType
        End Sub
    End Class

    Public Class ConfigureDataConnectionEventArgs
        Inherits EventArgs
        Public Property ConnectionName As String
        Public Property ConnectionParameters As CP.DataConnectionParametersBase
        Public Sub New(connectionName As String, connectionParameters As CP.DataConnectionParametersBase)
            Me.ConnectionName = connectionName : Me.ConnectionParameters = connectionParameters
        End Sub
    End Class
End Namespace

Namespace DevExpress.DataAccess.ConnectionParameters
    Public MustInherit Class DataConnectionParametersBase
        Friend MustOverride Function BuildConnectionString() As String
    End Class

    Public Class MySqlConnectionParameters
        Inherits DataConnectionParametersBase
        Public Property ServerName As String
        Public Property PortNumber As Integer = 3306
        Public Property DatabaseName As String
        Public Property UserName As String
        Public Property Password As String
        Public Sub New()
        End Sub
        Friend Overrides Function BuildConnectionString() As String
            Dim b As New MySqlConnectionStringBuilder With {.Server = ServerName, .Port = CUInt(If(PortNumber = 0, 3306, PortNumber)),
                .Database = DatabaseName, .UserID = UserName, .Password = Password, .AllowUserVariables = True}
            Return b.ConnectionString
        End Function
    End Class

    Public Class CustomStringConnectionParameters
        Inherits DataConnectionParametersBase
        Public Property ConnectionString As String
        Friend Overrides Function BuildConnectionString() As String
            ' Drops every XpoProvider=... part and passes the rest to MySqlConnector. In
            ' DevExpress that key chooses the database provider, but here Fill always opens the
            ' result as a MySQL connection.
            Return String.Join(";", ConnectionString.Split(";"c).Where(Function(p) Not p.Trim().StartsWith("XpoProvider", StringComparison.OrdinalIgnoreCase)))
        End Function
    End Class
End Namespace

Namespace DevExpress.DataAccess.Sql
    Public Class QueryParameter
        Public Property Name As String
        Public Property Type As Type
        Public Property Value As Object
        Public Property ValueInfo As String
            Get
                Return Convert.ToString(Value, Globalization.CultureInfo.InvariantCulture)
            End Get
            Set(v As String)
                Value = If(Type Is Nothing, v, Convert.ChangeType(v, Type, Globalization.CultureInfo.InvariantCulture))
            End Set
        End Property
    End Class

    Public MustInherit Class SqlQuery
        Public Property Name As String
        Public ReadOnly Property Parameters As New List(Of QueryParameter)
        Friend MustOverride Function SqlText() As String
    End Class

    Public Class CustomSqlQuery
        Inherits SqlQuery
        Public Property Sql As String
        Public Sub New()
        End Sub
        Public Sub New(name As String, sql As String)
            Me.Name = name : Me.Sql = sql
        End Sub
        Friend Overrides Function SqlText() As String
            Return Sql
        End Function
    End Class

    Public Class Table
        Public Property Name As String
        Public Property MetaSerializable As String
    End Class

    Public Class ColumnExpression
        Public Property Table As Table
        Public Property ColumnName As String
    End Class

    Public Class Column
        Public Property Expression As ColumnExpression
    End Class

    Public Class SelectQuery
        Inherits SqlQuery
        Public ReadOnly Property Tables As New List(Of Table)
        Public ReadOnly Property Columns As New List(Of Column)
        ''' <summary>
        ''' Builds only a plain SELECT of the listed columns, or * when there are none, with each
        ''' dot-separated name part in backticks. For example, table db.Orders with column Id gives
        ''' `db`.`Orders`.`Id`, and several tables are named with commas. DevExpress SelectQuery
        ''' also carries relations, filters, sorting and grouping, which have no counterpart here.
        ''' </summary>
        Friend Overrides Function SqlText() As String
            Dim q = Function(s As String) String.Join(".", s.Split("."c).Select(Function(p) "`" & p.Replace("`", "``") & "`"))
            Dim cols = Columns.Select(Function(c) q(c.Expression.Table.Name) & "." & q(c.Expression.ColumnName))
            Dim froms = Tables.Select(Function(t) q(t.Name))
            Return "SELECT " & If(cols.Any(), String.Join(", ", cols), "*") & " FROM " & String.Join(", ", froms)
        End Function
    End Class

    Public Class ConnectionOptions
        Public Property CommandTimeout As Integer?
        Public Property DbCommandTimeout As Integer?
    End Class

    Public Class SqlDataSource
        Inherits Component
        Implements IListSource
        ''' <summary>
        ''' Only stored: any custom SQL text runs as given, whereas DevExpress checks custom queries
        ''' and rejects those that fail its validation unless this flag is set.
        ''' </summary>
        Public Shared Property DisableCustomQueryValidation As Boolean
        Public Property Name As String
        Public Property ConnectionName As String
        Public Property ConnectionParameters As CP.DataConnectionParametersBase
        Public ReadOnly Property ConnectionOptions As New ConnectionOptions
        Public ReadOnly Property Queries As New List(Of SqlQuery)
        ''' <summary>
        ''' Only stored: no schema is read from it, so the source lists no columns until Fill runs.
        ''' DevExpress uses this saved schema to offer the fields without connecting.
        ''' </summary>
        Public Property ResultSchemaSerializable As String
        Friend ReadOnly Result As New DataSet
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Sub New(connectionParameters As CP.DataConnectionParametersBase)
            Me.ConnectionParameters = connectionParameters
        End Sub
        Public Sub New(connectionName As String, connectionParameters As CP.DataConnectionParametersBase)
            Me.ConnectionName = connectionName : Me.ConnectionParameters = connectionParameters
        End Sub

        ' A connection named in the program's .config wins over a string kept in a designer file.
        Friend Function ResolveConnectionString() As String
            Dim named = If(String.IsNullOrEmpty(ConnectionName), Nothing, ConfigurationManager.ConnectionStrings(ConnectionName))
            If TypeOf ConnectionParameters Is CP.MySqlConnectionParameters Then Return ConnectionParameters.BuildConnectionString()
            If named IsNot Nothing Then Return named.ConnectionString
            If ConnectionParameters IsNot Nothing Then Return ConnectionParameters.BuildConnectionString()
            Throw New InvalidOperationException("No connection string named '" & ConnectionName & "' in the configuration.")
        End Function

        Public Sub Fill()
            Fill(Nothing)
        End Sub

        ' Runs every query; an Expression parameter ("?Name") takes its value from the given lookup.
        Friend Sub Fill(paramValue As Func(Of String, Object))
            Dim cs = ResolveConnectionString()
            If Not cs.ToLowerInvariant().Contains("allowuservariables") Then cs &= ";AllowUserVariables=True"
            Using cn As New MySqlConnection(cs)
                cn.Open()
                For Each q In Queries
                    Using cmd As New MySqlCommand(q.SqlText(), cn)
                        If ConnectionOptions.CommandTimeout.HasValue Then cmd.CommandTimeout = ConnectionOptions.CommandTimeout.Value
                        For Each p In q.Parameters
                            Dim v = p.Value
                            Dim ex = TryCast(v, Expression)
                            If ex IsNot Nothing Then
                                v = XtraReports.UI.ReportContent.EvalExpression(ex.ExpressionString, paramValue)
                            End If
                            cmd.Parameters.AddWithValue("@" & p.Name.TrimStart("@"c), If(v, DBNull.Value))
                        Next
                        ' The same table is refilled, so lists already bound to it show the new rows.
                        Dim t = ResultTable(q)
                        t.Clear() : t.Columns.Clear()
                        Using da As New MySqlDataAdapter(cmd)
                            da.Fill(t)
                        End Using
                    End Using
                Next
            End Using
        End Sub

        Private Function ResultTable(q As SqlQuery) As DataTable
            Dim name = If(q.Name, "Query" & Queries.IndexOf(q))
            Return If(Result.Tables(name), Result.Tables.Add(name))
        End Function

        Friend Function Table(member As String) As DataTable
            If Not String.IsNullOrEmpty(member) Then
                Dim t = Result.Tables(member.Split("."c)(0))
                If t IsNot Nothing Then Return t
            End If
            Return If(Queries.Count = 0, Nothing, ResultTable(Queries(0)))
        End Function

        Public ReadOnly Property ContainsListCollection As Boolean Implements IListSource.ContainsListCollection
            Get
                Return False
            End Get
        End Property
        Public Function GetList() As IList Implements IListSource.GetList
            ' Unfilled, the source is empty until Fill runs the queries.
            Return If(Table(Nothing), New DataTable).DefaultView
        End Function
    End Class
End Namespace

Namespace DevExpress.DataAccess.Native.Excel
    Public Class ViewRow
        Friend ReadOnly Row As DataRow
        Friend Sub New(row As DataRow)
            Me.Row = row
        End Sub
    End Class

    Public Class ViewColumn
        Inherits PropertyDescriptor
        Private ReadOnly col As DataColumn
        Friend Sub New(col As DataColumn)
            MyBase.New(col.ColumnName, Nothing)
            Me.col = col
        End Sub
        Public Overrides ReadOnly Property PropertyType As Type
            Get
                Return col.DataType
            End Get
        End Property
        Public Overrides Function GetValue(component As Object) As Object
            Return CType(component, ViewRow).Row(col)
        End Function
        Public Overrides ReadOnly Property ComponentType As Type
            Get
                Return GetType(ViewRow)
            End Get
        End Property
        Public Overrides ReadOnly Property IsReadOnly As Boolean
            Get
                Return True
            End Get
        End Property
        Public Overrides Function CanResetValue(component As Object) As Boolean
            Return False
        End Function
        Public Overrides Sub ResetValue(component As Object)
        End Sub
        Public Overrides Sub SetValue(component As Object, value As Object)
        End Sub
        Public Overrides Function ShouldSerializeValue(component As Object) As Boolean
            Return False
        End Function
    End Class

    ' The rows of a filled ExcelDataSource, bindable through its columns.
    Public Class DataView
        Inherits List(Of ViewRow)
        Implements ITypedList
        Public ReadOnly Property Columns As New List(Of ViewColumn)
        Friend Sub New(t As DataTable)
            For Each c As DataColumn In t.Columns
                Columns.Add(New ViewColumn(c))
            Next
            For Each r As DataRow In t.Rows
                Add(New ViewRow(r))
            Next
        End Sub
        Public Function GetItemProperties(listAccessors() As PropertyDescriptor) As PropertyDescriptorCollection Implements ITypedList.GetItemProperties
            Return New PropertyDescriptorCollection(Columns.ToArray())
        End Function
        Public Function GetListName(listAccessors() As PropertyDescriptor) As String Implements ITypedList.GetListName
            Return ""
        End Function
    End Class
End Namespace

Namespace DevExpress.DataAccess.Excel
    Public Class ExcelTableSettings
        Public Property TableName As String
        Public Sub New(tableName As String)
            Me.TableName = tableName
        End Sub
    End Class

    Public Class ExcelSourceOptions
        Public Property ImportSettings As ExcelTableSettings
        Public Sub New(importSettings As ExcelTableSettings)
            Me.ImportSettings = importSettings
        End Sub
    End Class

    Public Class ExcelDataSource
        Inherits Component
        Implements IListSource
        Public Property Name As String
        Public Property FileName As String
        Public Property SourceOptions As ExcelSourceOptions
        Friend Data As DataTable

        ' Reads the named table of the workbook, or else the worksheet of that name (first row = headers).
        Public Sub Fill()
            ' ClosedXML opens only Open XML workbooks such as .xlsx. The .xls and CSV files that
            ' DevExpress ExcelDataSource can read fail here.
            Using wb As New ClosedXML.Excel.XLWorkbook(FileName)
                Dim name = SourceOptions?.ImportSettings?.TableName
                Dim range As ClosedXML.Excel.IXLRange = Nothing
                For Each ws In wb.Worksheets
                    For Each t In ws.Tables
                        If String.Equals(t.Name, name, StringComparison.OrdinalIgnoreCase) Then range = t.AsRange()
                    Next
                Next
                If range Is Nothing Then
                    Dim ws As ClosedXML.Excel.IXLWorksheet = Nothing
                    If Not wb.TryGetWorksheet(name, ws) Then ws = wb.Worksheet(1)
                    range = ws.RangeUsed()
                End If
                Data = New DataTable(name)
                If range Is Nothing Then Return
                Dim rows = range.Rows().ToList()
                Dim header = rows(0)
                Dim n = range.ColumnCount()
                For i = 1 To n
                    Dim cells = rows.Skip(1).Select(Function(r) r.Cell(i)).Where(Function(c) Not c.IsEmpty()).ToList()
                    Dim tp As Type = GetType(String)
                    If cells.Count > 0 AndAlso cells.All(Function(c) c.DataType = ClosedXML.Excel.XLDataType.Number) Then tp = GetType(Double)
                    If cells.Count > 0 AndAlso cells.All(Function(c) c.DataType = ClosedXML.Excel.XLDataType.DateTime) Then tp = GetType(DateTime)
                    If cells.Count > 0 AndAlso cells.All(Function(c) c.DataType = ClosedXML.Excel.XLDataType.Boolean) Then tp = GetType(Boolean)
                    Dim h = header.Cell(i).GetString()
                    If h = "" OrElse Data.Columns.Contains(h) Then h = "Column" & i
                    Data.Columns.Add(h, tp)
                Next
                For Each r In rows.Skip(1)
                    Dim vals(n - 1) As Object
                    For i = 1 To n
                        Dim c = r.Cell(i)
                        Dim tp = Data.Columns(i - 1).DataType
                        If c.IsEmpty() Then
                            vals(i - 1) = DBNull.Value
                        ElseIf tp Is GetType(Double) Then
                            vals(i - 1) = c.GetDouble()
                        ElseIf tp Is GetType(DateTime) Then
                            vals(i - 1) = c.GetDateTime()
                        ElseIf tp Is GetType(Boolean) Then
                            vals(i - 1) = c.GetBoolean()
                        Else
                            vals(i - 1) = c.GetFormattedString()
                        End If
                    Next
                    Data.Rows.Add(vals)
                Next
            End Using
        End Sub

        Public ReadOnly Property ContainsListCollection As Boolean Implements IListSource.ContainsListCollection
            Get
                Return False
            End Get
        End Property
        Public Function GetList() As IList Implements IListSource.GetList
            Return New Native.Excel.DataView(If(Data, New DataTable))
        End Function
    End Class
End Namespace

Namespace DevExpress.DataAccess.Wizard
    Public Enum SqlWizardOptions
        None = 0
        QueryBuilderLight = 16
    End Enum
    Public Enum SensitiveInfoSavingBehavior
        Prompt
        Always
        Never
    End Enum
End Namespace

Namespace DevExpress.DataAccess.UI.Sql
    Public Class ConfigureConnectionContext
        Public Property Options As Wizard.SqlWizardOptions
        Public Property DatabaseCredentialsSavingBehavior As Wizard.SensitiveInfoSavingBehavior
    End Class

    ' Lets the user pick one of the connections named in the program's .config.
    Public Class SqlDataSourceUIHelper
        ''' <summary>
        ''' The context argument is ignored, and only connections named in the .config are offered,
        ''' with no way to enter a server or credentials. The DevExpress helper opens its data
        ''' connection wizard instead.
        ''' </summary>
        Public Shared Function ConfigureConnection(dataSource As DataAccess.Sql.SqlDataSource, context As ConfigureConnectionContext) As Boolean
            Using f As New Form With {.Text = "Data Connection", .Size = New Size(420, 140), .StartPosition = FormStartPosition.CenterParent, .FormBorderStyle = FormBorderStyle.FixedDialog}
                Dim cbo As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(12, 12), .Width = 380}
                For Each cs As ConnectionStringSettings In ConfigurationManager.ConnectionStrings
                    cbo.Items.Add(cs.Name)
                Next
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(236, 52)}
                Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(317, 52)}
                f.Controls.AddRange({cbo, ok, cancel})
                f.AcceptButton = ok : f.CancelButton = cancel
                If f.ShowDialog() <> DialogResult.OK OrElse cbo.SelectedItem Is Nothing Then Return False
                dataSource.ConnectionName = CStr(cbo.SelectedItem)
                Return True
            End Using
        End Function
    End Class
End Namespace
