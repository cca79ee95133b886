' Turns selected rows, plus one header row holding the project, cost account, notes, period and a
' date range, into resource actual or schedule rows. Each row is saved through a MySQL adapter.
' SubmitResources and SubmitLabor write one row per day of the range, with both ends included.
' ClockInResources writes one row per source row, dated Now, with zero quantity. Every new row
' passes through ALVARIAValues before it is added, and each Add is followed at once by
' UpdateDatatable.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports MySqlConnector
Imports CaltaBex.modPrirolio
Module modScheduling
    Public dtEmpPayRates As New DataTable
    Public taEmpPayRates As New MySqlDataAdapter
    Public sqlEmpPayRates As String = "SELECT * FROM v_EmpPayRate"
    Public parEmpId As New MySqlParameter
    ''' <summary>
    ''' Evaluated once, when the module is first used, so it keeps that moment rather than following
    ''' the current time.
    ''' </summary>
    Public defDateStart As Date = Now
    ''' <summary>
    ''' Builds a target row for each row of dtSource from the header drPrjCostAccDates and the
    ''' resource library entry, then saves one copy per day. "Actual" uses resourceactual with
    ''' ResourceActualUid and also records the time sheet and period; "Scheduled" uses
    ''' resourceschedule with ResourceScheduleUid.
    ''' </summary>
    Public Sub SubmitResources(drPrjCostAccDates As DataRow, dtSource As DataTable, ByRef dtTarget As DataTable, taTarget As MySqlDataAdapter, TimeSheetId As Integer, EntryType As String)
        Dim TableName As String = ""
        Dim IdField As String = ""
        Select Case EntryType
            Case "Actual"
                TableName = "resourceactual"
                IdField = "ResourceActualUid"
            Case "Scheduled"
                TableName = "resourceschedule"
                IdField = "ResourceScheduleUid"
        End Select
        ' Header values are read again for every source row, so all created rows share its
        ' project, notes, cost account and dates.
        For Each drPrj In dtSource.Rows
            Dim PrjMaId As Integer = drPrjCostAccDates("PrjMaId")
            Dim drResource As DataRow = dtTarget.NewRow
            Dim costRate As Decimal = 0
            Dim Resourcenote As String = ValidateText(drPrjCostAccDates("Notes"))
            Dim ResourceLibId As Integer = drPrj("Resource")
            ' Rows.Find needs a primary key on dtResourceLibrary. An id that is not found returns
            ' Nothing, and reading CmoResLiTy from it then throws.
            Dim drResourceLib As DataRow = dtResourceLibrary.Rows.Find(ResourceLibId)
            Dim ResourceType As Integer = drResourceLib("CmoResLiTy")
            Dim ResourceUm As String
            ' Types 100 and 200 are always stored in hours; any other type takes the unit stored
            ' in the library row.
            Select Case ResourceType
                Case 100
                    ResourceUm = "HR"
                Case 200
                    ResourceUm = "HR"
                Case Else
                    ResourceUm = drResourceLib("CmoResLiUm")
            End Select
            Dim ResourceTimeType As Integer
            ' A null TimePayType leaves the column untouched on the new row; the cost account
            ' below follows the same pattern.
            If IsDBNull(drPrj("TimePayType")) Then Else ResourceTimeType = drPrj("TimePayType") : drResource("ResourceTimeType") = ResourceTimeType
            drResource("Resource") = ResourceLibId
            Dim ResourceQty As Decimal = drPrj("Qty")
            Dim ResourceTotalCost = ResourceQty * costRate
            Dim costaccount As Integer
            If IsDBNull(drPrjCostAccDates("CmoCosAccId")) Then Else costaccount = drPrjCostAccDates("CmoCosAccId") : drResource("CostAccount") = costaccount
            drResource("Project") = PrjMaId
            drResource("ResourceQty") = ResourceQty
            drResource("ResourceUm") = ResourceUm
            drResource("ResourceType") = ResourceType
            drResource("ResourceNote") = Resourcenote
            Select Case EntryType
                Case "Actual"
                    drResource("TimeSheetId") = TimeSheetId
                    drResource("TimePeriodId") = drPrjCostAccDates("TimePeriodId")
                Case "Scheduled"
                    TableName = "ResourceSchedule"
            End Select

            ALVARIAValues(drResource, True)
            ' Equal dates give a single row. Because whole values are compared, two dates on the
            ' same day with different times take the loop branch.
            If drPrjCostAccDates("DateFrom") = drPrjCostAccDates("DateThru") Then
                Dim Resourcedate As Date = drPrjCostAccDates("DateFrom")
                drResource("ResourceDate") = Resourcedate
                ' Quantity is treated as hours: Qty 1.5 gives 90 minutes, so a row dated at
                ' midnight ends at 01:30.
                Dim minutes = ResourceQty * 60
                Dim timeEnd = DateAdd(DateInterval.Minute, minutes, Resourcedate)
                drResource("ResourceEndTime") = timeEnd
                ' The id for each row comes from GetMaxValue for the chosen table and id column,
                ' and it is drawn just before the row is added and saved.
                Dim r As Integer = GetMaxValue(TableName, IdField, 10000)
                drResource(IdField) = r
                dtTarget.Rows.Add(drResource)
                UpdateDatatable(dtTarget, taTarget, "")
            Else
                Dim DateFrom As Date = drPrjCostAccDates("DateFrom")
                Dim DateThru As Date = drPrjCostAccDates("DateThru")
                ' DateDiff counts day boundaries and the loop runs 0 To DayCount, so a range from
                ' the 1st to the 3rd gives DayCount 2 and three rows.
                Dim DayCount As Integer = DateDiff(DateInterval.Day, DateFrom, DateThru)
                For i As Integer = 0 To DayCount
                    Dim drResourceChild As DataRow = dtTarget.NewRow
                    ' ItemArray copies every value of the template row, which is never added
                    ' itself; the date, end time and id are then set per day.
                    drResourceChild.ItemArray = drResource.ItemArray
                    Dim Resourcedate As Date = DateAdd(DateInterval.Day, i, drPrjCostAccDates("DateFrom"))
                    drResourceChild("ResourceDate") = Resourcedate
                    Dim minutes = ResourceQty * 60
                    Dim timeEnd = DateAdd(DateInterval.Minute, minutes, Resourcedate)
                    drResourceChild("ResourceEndTime") = timeEnd
                    Dim r As Integer = GetMaxValue(TableName, IdField, 10000)
                    drResourceChild(IdField) = r
                    dtTarget.Rows.Add(drResourceChild)
                    UpdateDatatable(dtTarget, taTarget, "")
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Follows the same flow as SubmitResources, for labor. The library id comes from
    ''' ResourceLibId, and Resource holds a user whose name becomes the description. Both time entry
    ''' types are set to 2 and times come from DateFromTime. No id is drawn here, and dtTarget is
    ''' refilled once at the end.
    ''' </summary>
    Public Sub SubmitLabor(drPrjCostAccDates As DataRow, dtSource As DataTable, ByRef dtTarget As DataTable, taTarget As MySqlDataAdapter, TimeSheetId As Integer, EntryType As String)
        Dim TableName As String = ""
        Dim IdField As String = ""
        Select Case EntryType
            Case "Actual"
                TableName = "resourceactual"
                IdField = "ResourceActualUid"
            Case "Scheduled"
                TableName = "resourceschedule"
                IdField = "ResourceScheduleUid"
        End Select
        For Each drPrj In dtSource.Rows
            Dim PrjMaId As Integer = drPrjCostAccDates("PrjMaId")
            Dim drResource As DataRow = dtTarget.NewRow
            Dim costRate As Decimal = 0
            Dim Resourcenote As String = ValidateText(drPrjCostAccDates("Notes"))
            Dim ResourceLibId As Integer = drPrj("ResourceLibId")
            Dim drResourceLib As DataRow = dtResourceLibrary.Rows.Find(ResourceLibId)
            Dim ResourceType As Integer = drResourceLib("CmoResLiTy")
            Dim ResourceUm As String
            Select Case ResourceType
                Case 100
                    ResourceUm = "HR"
                Case 200
                    ResourceUm = "HR"
                Case Else
                    ResourceUm = drResourceLib("CmoResLiUm")
            End Select
            Dim ResourceTimeType As Integer
            If IsDBNull(drPrj("TimePayType")) Then Else ResourceTimeType = drPrj("TimePayType") : drResource("ResourceTimeType") = ResourceTimeType
            Dim Resource As Integer = drPrj("Resource")
            ' Rows.Find needs a primary key on dtAddUsers; the AddCnFnLn value of the found user
            ' becomes the description.
            Dim ResourceDescription As String = dtAddUsers.Rows.Find(Resource)("AddCnFnLn")
            drResource("Resource") = Resource
            drResource("ResourceLibraryId") = ResourceLibId
            drResource("ResourceDescription") = ResourceDescription


            Dim ResourceQty As Decimal = drPrj("Qty")
            Dim costaccount As Integer
            If IsDBNull(drPrjCostAccDates("CmoCosAccId")) Then Else costaccount = drPrjCostAccDates("CmoCosAccId") : drResource("CostAccount") = costaccount
            drResource("Project") = PrjMaId
            drResource("ResourceQty") = ResourceQty
            drResource("ResourceUm") = ResourceUm
            drResource("ResourceType") = ResourceType
            drResource("ResourceNote") = Resourcenote
            drResource("TimeStartEntryType") = 2
            drResource("TimeEndEntryType") = 2
            Select Case EntryType
                Case "Actual"
                    drResource("TimeSheetId") = TimeSheetId
                    drResource("TimePeriodId") = drPrjCostAccDates("TimePeriodId")
                Case "Scheduled"
                    TableName = "ResourceSchedule"
            End Select

            ALVARIAValues(drResource, True)
            If drPrjCostAccDates("DateFrom") = drPrjCostAccDates("DateThru") Then
                Dim Resourcedate As Date = drPrjCostAccDates("DateFrom")
                drResource("ResourceDate") = Resourcedate
                Dim minutes = ResourceQty * 60
                ' A null DateFromTime leaves the start and end times unset. Otherwise the end is
                ' the start plus Qty hours: 08:00 with Qty 8 gives 16:00, and 20:00 with Qty 8
                ' gives 1.04:00:00, since a TimeSpan does not wrap at midnight.
                If IsDBNull(drPrjCostAccDates("DateFromTime")) Then
                Else
                    Dim TimeStartTS As TimeSpan = drPrjCostAccDates("DateFromTime")
                    Dim TimeStart = TimeStartTS
                    Dim TimeEnd = TimeStartTS.Add(TimeSpan.FromMinutes(minutes))
                    drResource("ResourceStartTime") = TimeStart
                    drResource("ResourceEndTime") = TimeEnd
                End If
                dtTarget.Rows.Add(drResource)
                UpdateDatatable(dtTarget, taTarget, "")
            Else
                Dim DateFrom As Date = drPrjCostAccDates("DateFrom")
                Dim DateThru As Date = drPrjCostAccDates("DateThru")
                Dim DayCount As Integer = DateDiff(DateInterval.Day, DateFrom, DateThru)
                For i As Integer = 0 To DayCount
                    Dim drResourceChild As DataRow = dtTarget.NewRow
                    ' Values are copied column by column, skipping auto-increment columns so each
                    ' child keeps its own generated value rather than the template's.
                    For Each dc As DataColumn In dtTarget.Columns
                        If Not dc.AutoIncrement Then
                            drResourceChild(dc.ColumnName) = drResource(dc.ColumnName)
                        End If
                    Next
                    Dim dateResource As Date = DateAdd(DateInterval.Day, i, drPrjCostAccDates("DateFrom"))
                    drResourceChild("ResourceDate") = dateResource
                    If IsDBNull(drPrjCostAccDates("DateFromTime")) Then
                    Else
                        Dim TimeStartTS As TimeSpan = drPrjCostAccDates("DateFromTime")
                        Dim TimeStart = TimeStartTS
                        drResourceChild("ResourceStartTime") = TimeStart
                        Dim minutes = ResourceQty * 60
                        Dim TimeEnd = TimeStartTS.Add(TimeSpan.FromMinutes(minutes))
                        drResourceChild("ResourceEndTime") = TimeEnd
                    End If
                    dtTarget.Rows.Add(drResourceChild)
                    UpdateDatatable(dtTarget, taTarget, "")
                Next
            End If
        Next
        FillDatatable(dtTarget, taTarget, True)
    End Sub
    ''' <summary>
    ''' Opens one actual entry per source row, always in resourceactual, with quantity 0, status 1,
    ''' start entry type 1, a date of Now, and an id from GetMaxValue.
    ''' </summary>
    Public Sub ClockInResources(drPrjCostAccDates As DataRow, dtSource As DataTable, ByRef dtTarget As DataTable, taTarget As MySqlDataAdapter, TimeSheetId As Integer, ResType As Integer)
        Dim TableName As String = "resourceactual"
        For Each drPrj In dtSource.Rows
            Dim PrjMaId As Integer = drPrjCostAccDates("PrjMaId")
            Dim drResource As DataRow = dtTarget.NewRow
            Dim ResourceCost As Decimal = 0
            Dim Resourcenote As String = ValidateText(drPrjCostAccDates("Notes"))
            Dim ResourceUm As String
            ' Only ResType 100 copies the person from Resource and, below, TimePayType; 100 and
            ' 200 both use hours as the unit.
            Select Case ResType
                Case 100
                    Dim Resource As Integer = drPrj("Resource")
                    drResource("Resource") = Resource
                    ResourceUm = "HR"
                Case 200
                    ResourceUm = "HR"
                Case Else
            End Select
            Dim ResourceQty As Decimal = 0
            Dim ResourceTotalCost = ResourceQty * ResourceCost
            drResource("ResourceUm") = ResourceUm
            If IsDBNull(drPrjCostAccDates("CmoCosAccId")) Then
            Else
                Dim costaccount As Integer = drPrjCostAccDates("CmoCosAccId")
                drResource("CostAccount") = costaccount
            End If
            drResource("Project") = PrjMaId
            drResource("ResourceQty") = ResourceQty
            drResource("ResourceType") = ResType
            drResource("ResourceNote") = Resourcenote
            drResource("ResourceActualStatus") = 1
            drResource("TimeStartEntryType") = 1
            drResource("TimeSheetId") = TimeSheetId
            drResource("TimePeriodId") = drPrjCostAccDates("TimePeriodId")
            Select Case ResType
                Case 100
                    ' Copied directly, so a null TimePayType is stored as null instead of being
                    ' skipped as in the submit methods.
                    drResource("ResourceTimeType") = drPrj("TimePayType")
                Case 200
            End Select
            ALVARIAValues(drResource, True)
            ' Now includes the time of day, unlike the submit methods, which take the date from
            ' the header row.
            drResource("ResourceDate") = Now
            Dim ResourceActualUID As Integer = GetMaxValue(TableName, "ResourceActualUid", 10000)
            drResource("ResourceActualUid") = ResourceActualUID
            dtTarget.Rows.Add(drResource)
            UpdateDatatable(dtTarget, taTarget, "")
        Next
    End Sub
    ''' <summary>
    ''' The column count shows whether dtAssetRates was ever loaded. The first call loads
    ''' vwassetrates into DS_CompanyData and sets up the shared rilAssetRates lookup. Later calls
    ''' only refill the table and keep the editor settings.
    ''' </summary>
    Public Sub SetupDropDownAssetsRates()
        If dtAssetRates.Columns.Count = 0 Then
            Dim sqlAssetRates As String = "SELECT * FROM vwassetrates ORDER BY AssetMaId"
            LoadData(DS_CompanyData, dtAssetRates, taAssetRates, sqlAssetRates, "assetrates", True)
            With rilAssetRates
                .DataSource = dtAssetRates
                .ValueMember = "AssetMaId"
                .DisplayMember = "AssetMaDesc"
                ' Called after the data source and members are set and before the description
                ' column is adjusted, so the column settings below are applied after it.
                DefaultRepGridItemLookup(rilAssetRates, False)
                With .View.Columns("AssetMaDesc")
                    .Visible = True
                    .Caption = "Asset Descrption"
                    .MinWidth = 400
                End With
                .View.OptionsView.ShowAutoFilterRow = True
                .NullText = "Select Equipment"
            End With
        Else
            FillDatatable(dtAssetRates, taAssetRates, True)
        End If
    End Sub
    Public Sub EnterResources(Optional ByVal TimeSheetId = 0)

    End Sub
End Module
