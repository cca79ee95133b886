Imports System.Threading
Imports CaltaBex
Imports MySqlConnector

' Shared helpers of the database tests: CaltaBex's connection variables pointed at the instance database that
' 002_Prirolio/db/start-db.sh serves on 127.0.0.1, rows built with parameterised SQL, results read back.
Public Module DbFixture
    Public ReadOnly ConnectionString As String = "Server=127.0.0.1;Port=" & If(Environment.GetEnvironmentVariable("PRIROLIO_DB_PORT"), "3306") &
        ";Database=prirolio_demo;Uid=prirolio;Pwd=prirolio-db;AllowUserVariables=True"
    Public Const TestUser As Integer = 1

    ' What the login does for the cost model: the instance connection and the user's contact id.
    Public Sub UseTestDatabase()
        modPrirolio.csPrirolio = ConnectionString
        modPrirolio.CurUserId = TestUser
    End Sub

    Private Function Command(connection As MySqlConnection, sql As String, args As Object()) As MySqlCommand
        Dim cmd As New MySqlCommand(sql, connection)
        For i = 0 To args.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
        Next
        Return cmd
    End Function

    ' Runs one statement with @p0, @p1, ... bound to args; returns the new row's id (0 when none).
    Public Function Exec(sql As String, ParamArray args As Object()) As Integer
        Using connection As New MySqlConnection(ConnectionString)
            connection.Open()
            Dim cmd = Command(connection, sql, args)
            cmd.ExecuteNonQuery()
            Return CInt(cmd.LastInsertedId)
        End Using
    End Function

    ' Runs one statement with @p0, @p1, ... bound to args and returns its first value.
    Public Function Scalar(sql As String, ParamArray args As Object()) As Object
        Return ScalarOn(ConnectionString, sql, args)
    End Function

    Public Function ScalarOn(connectionString As String, sql As String, ParamArray args As Object()) As Object
        Using connection As New MySqlConnection(connectionString)
            connection.Open()
            Return Command(connection, sql, args).ExecuteScalar()
        End Using
    End Function

    Public Function Rows(sql As String, ParamArray args As Object()) As DataRow()
        Using connection As New MySqlConnection(ConnectionString)
            connection.Open()
            Dim dt As New DataTable()
            Using reader = Command(connection, sql, args).ExecuteReader()
                dt.Load(reader)
            End Using
            Return dt.Select()
        End Using
    End Function

    Public Function Row(sql As String, ParamArray args As Object()) As DataRow
        Return Rows(sql, args).Single()
    End Function

    ' The rows a test makes go again after it (the test database is the program's demo instance): a project with every
    ' row of it, other rows by their key.
    Private ReadOnly Created As New List(Of (Table As String, Key As String, Id As Integer))

    Public Function Track(table As String, key As String, id As Integer) As Integer
        Created.Add((table, key, id))
        Return id
    End Function

    Public Sub Cleanup()
        Dim projectTables = Rows("SELECT c.TABLE_NAME, c.COLUMN_NAME FROM information_schema.COLUMNS c JOIN information_schema.TABLES t " &
                                 "ON t.TABLE_SCHEMA = c.TABLE_SCHEMA AND t.TABLE_NAME = c.TABLE_NAME WHERE c.TABLE_SCHEMA = DATABASE() " &
                                 "AND t.TABLE_TYPE = 'BASE TABLE' AND c.COLUMN_NAME IN ('PrjMaId', 'ProjectId')")
        For Each c In Created
            For Each t In If(c.Table = "prjma", projectTables.Select(Function(r) (CStr(r(0)), CStr(r(1)))), {(c.Table, c.Key)})
                Exec($"DELETE FROM `{t.Item1}` WHERE `{t.Item2}` = @p0", c.Id)
            Next
        Next
        Created.Clear()
    End Sub

    Public Function NewProject(Optional targetMarkup As Decimal = 0) As Integer
        Return Track("prjma", "PrjMaId", Exec("INSERT INTO prjma (PrjMaDe, PrjTyId, PrjStPhId, PrjMaTarget, AlvariaCrBy) VALUES (@p0, 1, 1, @p1, @p2)",
                                              "Procedure test", targetMarkup, TestUser))
    End Function

    Public Function NewPayItem(project As Integer, qty As Decimal, markup As Decimal?, Optional type As Integer = 1, Optional status As Integer = 1,
                               Optional changeOrder As Integer = 0) As Integer
        Return Exec("INSERT INTO cmopayma (PrjMaId, CorMaId, CmoPayNo, CmoPayQt, CmoPayType, CmoPaySt, CmoPayCostSource, PayItemMarkupPercent) " &
                      "VALUES (@p0, @p1, '10', @p2, @p3, @p4, 1, @p5)", project, changeOrder, qty, type, status, markup)
    End Function

    Public Function NewTask(payItem As Integer, qty As Decimal, Optional qtyPerHour As Decimal = 0, Optional hours As Decimal = 0) As Integer
        Return Exec("INSERT INTO cmocosma (CmoPayId, PrjMaId, CorMaId, CmoPaySt, CmoCosMaQ1, CmoCosQtyHr, CmoCosMaHr, CmoCosSource, CmoCosMaSeq) " &
                      "SELECT CmoPayId, PrjMaId, CorMaId, CmoPaySt, @p1, @p2, @p3, 1, 10 FROM cmopayma WHERE CmoPayId = @p0", payItem, qty, qtyPerHour, hours)
    End Function

    ' A project resource on a task: production based (crew priced per task hour) or a quantity at a rate.
    Public Function NewResource(task As Integer, type As Integer, productionBased As Integer, qty As Decimal, rate As Decimal,
                                Optional libraryResource As Integer? = Nothing) As Integer
        Return Exec("INSERT INTO cmoresma (CmoCosMaId, CmoPayId, PrjMaId, CorMaId, CmoPaySt, CmoResMaTy, ProductionBased, CmoResQty, CmoResRate, " &
                      "ParentQtyRatio, CmoResLiId) SELECT CmoCosMaId, CmoPayId, PrjMaId, CorMaId, CmoPaySt, @p1, @p2, @p3, @p4, " &
                      "IF(@p2 = 0, @p3 / NULLIF(CmoCosMaQ1, 0), NULL), @p5 FROM cmocosma WHERE CmoCosMaId = @p0",
                      task, type, productionBased, qty, rate, libraryResource)
    End Function

    Public Function NewLibraryResource(type As Integer, productionBased As Integer, rate As Decimal) As Integer
        Return Track("cmoresli", "CmoResLiUi", Exec("INSERT INTO cmoresli (CmoResLiDe, CmoResLiTy, ProductionBased, CmoResLiBr, CmoResLiUm) " &
                                                    "VALUES (@p0, @p1, @p2, @p3, 'EA')", "Test resource", type, productionBased, rate))
    End Function

    ' The program's calls report a failure in a message box that nobody closes under Xvfb: each call runs on its own
    ' thread, and one that has not returned within the timeout fails the test instead of hanging the run.
    Public Sub Run(programCall As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    programCall()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromSeconds(30)) Then Assert.Fail("The call did not return: the program shows an error dialog.")
        If failure IsNot Nothing Then Throw New Exception("The call failed: " & failure.Message, failure)
    End Sub

    ' Asserts a row's numeric columns (to 6 decimals: the schema keeps 8).
    Public Sub AssertValues(r As DataRow, ParamArray expected As (Column As String, Value As Decimal)())
        For Each e In expected
            Assert.True(Not IsDBNull(r(e.Column)) AndAlso Math.Round(CDec(r(e.Column)), 6) = Math.Round(e.Value, 6),
                        $"{e.Column}: expected {e.Value}, got {r(e.Column)}")
        Next
    End Sub
End Module
