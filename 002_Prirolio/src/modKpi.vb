' Holds the DataTables and adapters behind the KPI lists and calendar. Each Load routine builds a
' SELECT with a cutoff a number of days ahead, formatted by DateTimeMySqlFormat, and fills a table
' through LoadData. Most of them fill ds_kpi, while the bid list goes into DS_CompanyData. Loading
' RFQs also gives ta_rfqdue an UPDATE command so that edits to the bid flag can be written back.
' sqlTasks only builds query text for its callers to run.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTreeList
Imports MySqlConnector

Module modKpi

    Public ds_kpi As New DataSet
    Public dt_blumadue As New DataTable
    Public ta_blumadue As New MySqlDataAdapter
    ''' <summary>
    ''' The horizon in days for the RFQ, RFI and billing cutoffs. The Bluestake cutoff uses its own
    ''' literal 14 and does not follow this value.
    ''' </summary>
    Public kpiCalDaysAhead As Integer = 14
    Public kpiCalDateThrough As String

#Region "SQL"
    Private sqlBluMaDue As String
    Private sqlPrjBids As String = "SELECT PrjMaId, PrjMaDe, PrjMaBidDate, PrjMaPreBidDate FROM prjma WHERE PrjStPhId=3"

#End Region

    Public dt_rfqdue As New DataTable
    Public ta_rfqdue As New MySqlDataAdapter
    Private sqlRfqDue As String

    Public dt_billingsdue As New DataTable
    Public ta_billingsdue As New MySqlDataAdapter
    Private sqlBillingsDue As String

    Public dt_rfidue As New DataTable
    Public ta_rfidue As New MySqlDataAdapter
    Private sqlRfiDue As String

    Public dt_KpiProposals As New DataTable
    Public ta_KpiProposals As New MySqlDataAdapter

    Public dt_KpiSalesLeaders As New DataTable
    Public ta_KpiSalesLeaders As New MySqlDataAdapter

    Public DT_Tasks_Bidding As New DataTable
    Public DT_Tasks_Submitted As New DataTable
    Public DT_Tasks_Active As New DataTable
    Public dt_Tasks_User As New DataTable

    Public ta_Tasks_User As New MySqlDataAdapter
    Public TA_Tasks_Bidding As New MySqlDataAdapter
    Public TA_Tasks_Submitted As New MySqlDataAdapter
    Public TA_Tasks_Active As New MySqlDataAdapter

    Public sqlTasksString As String

    Public cmd_TasksBidding_Update As New MySqlCommand
    Public cmd_TasksActive_Update As New MySqlCommand
    Public cmd_TasksUser_Update As New MySqlCommand


    Public DT_KpiCapture As New DataTable
    Public TA_KpiCapture As New MySqlDataAdapter

    Public DT_KpiBacklog As New DataTable
    Public TA_KpiBacklog As New MySqlDataAdapter


    Public Sub LoadKpiCalendarData()
        ' Loads the bid list before the Bluestake items, and each goes to a different DataSet.
        LoadData(DS_CompanyData, dt_prjbids, ta_prjbids, sqlPrjBids, "prjbidcal", True)
        LoadDataBluestake()
    End Sub
#Region "Rfq"
    Public Sub LoadDataRfqDue()
        ' The cutoff is the current moment plus kpiCalDaysAhead days, time included. Each query
        ' compares with a strict "<" and has no lower bound, so overdue items are listed too.
        Dim dateThrough As String = DateTimeMySqlFormat(Now.AddDays(kpiCalDaysAhead))
        ' Keeps only RFQ contacts whose RfqMaCnBid is 0 and whose RFQ is due before the cutoff.
        sqlRfqDue = "SELECT RfqMaCnId,AddCoCnId, RfqMaDe,RfqMaDateDue,rfqmacn.PrjMaId, RfqMaCnQte,RfqMaCnBid FROM rfqmacn INNER JOIN rfqma ON rfqmacn.RfqMaId=rfqma.RfqMaId WHERE rfqma.RfqMaDateDue<'" & dateThrough & "' AND rfqmacn.RfqMaCnBid=0 "

        LoadData(ds_kpi, dt_rfqdue, ta_rfqdue, sqlRfqDue, "rfqdue", False)
        ' Runs on every load and replaces the adapter's previous UPDATE command.
        SetupUpdateCommand()
    End Sub

#End Region
#Region "Rfi"
    Public Sub LoadDataRfiDue()
        Dim dateThrough As String = DateTimeMySqlFormat(Now.AddDays(kpiCalDaysAhead))
        sqlRfiDue = "SELECT * FROM rfimaster WHERE RfimaSentDa<'" & dateThrough & "' AND RfimaStId = 2"

        LoadData(ds_kpi, dt_rfidue, ta_rfidue, sqlRfiDue, "rfidue", False)
    End Sub

#End Region
#Region "Billings"
    Public Sub LoadDataBillingsDue()
        Dim dateThrough As String = DateTimeMySqlFormat(Now.AddDays(kpiCalDaysAhead))
        sqlBillingsDue = "SELECT AriMaDate,PrjMaId,AriMaDesc,AriMaTot,AriMaStatus FROM arima WHERE AriMaDate<'" & dateThrough & "' AND AriMaStatus <> 4"

        LoadData(ds_kpi, dt_billingsdue, ta_billingsdue, sqlBillingsDue, "billingdue", False)
    End Sub
#End Region

    Public Sub SetupUpdateCommand()
        ' A new connection built from csPrirolio. A DbDataAdapter opens a closed connection for
        ' Update and closes it again afterwards.
        Dim con As New MySqlConnector.MySqlConnection(CaltaBex.modPrirolio.csPrirolio)
        Dim cmd As New MySqlConnector.MySqlCommand("UPDATE rfqmacn " &
                    "SET RfqMaCnBid=?RfqMaCnBid " &
                    "WHERE RfqMaCnId=?RfqMaCnId", con)
        ' Binds the flag to the row's current RfqMaCnBid. The command writes only this column
        ' back.
        cmd.Parameters.Add("?RfqMaCnBid", MySqlDbType.Bit, 0).SourceColumn = "RfqMaCnBid"
        ' The id parameter reads the row's Original version, so the WHERE clause matches the
        ' record as it was loaded.
        Dim par1 As MySqlConnector.MySqlParameter = cmd.Parameters.Add("?RfqMaCnId", MySqlDbType.Int32, 11)
        par1.SourceColumn = "RfqMaCnId"
        par1.SourceVersion = DataRowVersion.Original
        ta_rfqdue.UpdateCommand = cmd
    End Sub

#Region "Bluestake"
    Public Sub LoadDataBluestake()
        ' Also sets the shared kpiCalDateThrough, which then holds the Bluestake cutoff.
        kpiCalDateThrough = DateTimeMySqlFormat(Now.AddDays(14))
        ' Lists items with BluMaStatus 1 whose expiry falls before the cutoff, including items
        ' already expired.
        sqlBluMaDue = "SELECT BluMaId,BluMaLoc, BluMaTic,BluMaDe,BluMaDateExp,PrjMaId FROM bluma WHERE BluMaStatus=1 AND BluMaDateExp<'" & kpiCalDateThrough & "'"

        LoadData(ds_kpi, dt_blumadue, ta_blumadue, sqlBluMaDue, "bluma", True)
    End Sub
#End Region
    ''' <summary>
    ''' Has no As clause, so the return type is Object, though the value is always a String. With
    ''' userOnly set, the query filters on curUser and prjStatus is not used. Otherwise it filters
    ''' on the project phase. taskStatus is concatenated as the text True or False, which MySQL
    ''' reads as 1 or 0.
    ''' </summary>
    Public Function sqlTasks(prjStatus As Integer, sqlqueryDate As Date, taskStatus As Boolean, userOnly As Boolean)
        Dim sqlqueryDateString As String = DateTimeMySqlFormat(sqlqueryDate)
        Dim sqlTaskString As String = ""
        If userOnly Then
            sqlTaskString = "SELECT IssMaId, IssMaDe, issma.PrjMaId, IssMaDaDue, IssMaStId " &
            "FROM issma INNER JOIN prjma ON issma.PrjMaId = prjma.PrjMaId " &
            "WHERE IssMaStId =" & taskStatus & " AND IssMaDaDue <'" & sqlqueryDateString & "' AND IssMaRes=" & curUser

        Else
            sqlTaskString = "SELECT IssMaId, IssMaDe, issma.PrjMaId, IssMaDaDue, IssMaStId " &
            "FROM issma INNER JOIN prjma ON issma.PrjMaId = prjma.PrjMaId " &
            "WHERE prjma.PrjStPhId =" & prjStatus & " And IssMaStId =" & taskStatus & " And IssMaDaDue <'" & sqlqueryDateString & "'"
        End If
        Return sqlTaskString

    End Function

End Module
