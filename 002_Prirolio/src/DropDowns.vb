' Loads lookup lists from the MySQL database into module-level DataTables and binds them to
' DevExpress repository lookup editors that grids and forms share. Most fields come in sets of
' three: a DataTable that holds the rows, the MySqlDataAdapter that filled it and keeps its select
' command for refills, and the repository item whose DataSource is that table. The Setup methods
' treat Columns.Count = 0 as "not loaded yet". On that first call they run the query and configure
' the editor's stored value, shown text and visible columns. Later calls only refill rows through
' the stored adapter. SetupDropDowns runs the startup set in a fixed order, and the other Setup,
' Refresh and Update methods run on demand. Some editors read tables that an earlier call must
' already have loaded.
Imports DevExpress.Data
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraVerticalGrid.Rows
Imports MySqlConnector
Imports CaltaBex
Module DropDowns
    Public dsGridLayouts As New DataSet
    Public dtGridLayoutList As New DataTable
    Public taGridLayoutList As New MySqlDataAdapter
    Public dtGridLayout As New DataTable
    Public taGridLayout As New MySqlDataAdapter
    Public dtCmoLayoutDevGrid As New DataTable
    Public taCmoLayoutDevGrid As New MySqlDataAdapter

    Public dtWoInfoLayouts As New DataTable
    Public taWoInfoLayouts As New MySqlDataAdapter
    Public dtWoLayouts As New DataTable
    Public taWoLayouts As New MySqlDataAdapter
    Public dtPriroLioLayouts As New DataTable
    Public taPriroLioLayouts As New MySqlDataAdapter
    Public rilPriroLioLayouts As New RepositoryItemLookUpEdit
    Public dtPrjInfoLayouts As New DataTable
    Public taPrjInfoLayouts As New MySqlDataAdapter
    Public rilPrjInfoLayouts As New RepositoryItemLookUpEdit
    Public rilTaskGridLayouts As New RepositoryItemLookUpEdit
    Public dtTaskGrids As New DataTable
    Public taTaskGrids As New MySqlDataAdapter
    Public dtTasksStatus As New DataTable
    Public taTasksStatus As New MySqlDataAdapter
    Public rilPrjIssMaStatus As New RepositoryItemGridLookUpEdit
    Public rilFuelType As New RepositoryItemLookUpEdit
    Public dtLibFuel As New DataTable
    Public taLibFuel As New MySqlDataAdapter
    Public rilUserType As New RepositoryItemLookUpEdit
    Public dtUserProfileType As New DataTable
    Public taUserProfileType As New MySqlDataAdapter
    Public dt_CostSource As New DataTable
    Public ta_CostSource As New MySqlDataAdapter
    Public rilCostSource As New RepositoryItemLookUpEdit
    Public sql_lead_status As String
    Public sql_lead_rating As String

    Public DT_cmopayrvw As New DataTable
    Public TA_cmopayrvw As New MySqlDataAdapter
    Public rilCmoPayRvw As New RepositoryItemLookUpEdit
    Public dt_cmopaytype As New DataTable
    Public ta_cmopaytype As New MySqlDataAdapter
    Public rilCmoPayType As New RepositoryItemLookUpEdit

    Public dtPayItemType As New DataTable
    Public taPayItemType As New MySqlDataAdapter
    Public rilPayItemType As New RepositoryItemGridLookUpEdit
    Public dt_cmopaystatus As New DataTable
    Public ta_cmopaystatus As New MySqlDataAdapter
    Public rilCmoPayStatus As New RepositoryItemGridLookUpEdit
    Public sql_cmopaycl As String = "SELECT * FROM cmopaycl"

    Public dt_cmopaylib_dornenia As New DataTable
    Public ta_cmopaylib_dornenia As New MySqlDataAdapter
    Public sql_cmopaylib_dornenia As String = "SELECT * FROM cmopaylib"
    Public rilPayLibraryDORNENIA As New RepositoryItemGridLookUpEdit

    Public sqlBluStatus As String

    Public DT_rfqtype As New DataTable
    Public TA_rfqtype As New MySqlDataAdapter
    Public rilRfqType As New RepositoryItemGridLookUpEdit
    Public dtQteItemType As New DataTable
    Public taQteItemType As New MySqlDataAdapter
    Public rilQteItemType As New RepositoryItemGridLookUpEdit

    Public dtWorkOrders As New DataTable
    Public taWorkOrders As New MySqlDataAdapter
    Public rilWorkOrders As New RepositoryItemGridLookUpEdit
    Public DT_wotype As New DataTable
    Public TA_wotype As New MySqlDataAdapter
    Public rilwoType As New RepositoryItemGridLookUpEdit
    Public DT_RfiSt As New DataTable
    Public TA_RfiSt As New MySqlDataAdapter
    Public rilRfiSt As New RepositoryItemGridLookUpEdit
    Public rilPrjFolders As New RepositoryItemGridLookUpEdit


    Public dtUm As New DataTable
    Public taUm As New MySqlDataAdapter
    Public rilUm As New RepositoryItemLookUpEdit
    Public dtUmType As New DataTable
    Public taUmType As New MySqlDataAdapter
    Public rilUmType As New RepositoryItemGridLookUpEdit

    Public dtCostModelView As New DataTable
    Public taCostModelView As New MySqlDataAdapter
    Public rilCostModelView As New RepositoryItemGridLookUpEdit

    Public DT_VLRfqMa As New DataTable
    Public TA_VLRfqMa As New MySqlDataAdapter

    Public dtPrj As New DataTable
    Public dtPrjActive As New DataTable
    Public taPrjActive As New MySqlDataAdapter
    Public taPrj As New MySqlDataAdapter
    Public rilPrj As New RepositoryItemGridLookUpEdit
    Public rilPrjDesc As New RepositoryItemGridLookUpEdit

    Public dtPrjCostAccountLookup As New DataTable
    Public taPrjCostAccountsLookup As New MySqlDataAdapter
    Public rilPrjCostAccountsLookup As New RepositoryItemGridLookUpEdit
    ''' <summary>
    ''' SetupPrjCostAccounts replaces this field with a new MySqlParameter on its first load and
    ''' attaches that new object to the lookup command. Code that sets parPrjId.Value to choose a
    ''' project must do so after that first load, or it writes to the instance that was thrown away.
    ''' </summary>
    Public parPrjId As New MySqlParameter
    Public dtPrjCostAccounts As New DataTable
    Public taPrjCostAccounts As New MySqlDataAdapter
    Public rilPrjCostAccounts As New RepositoryItemGridLookUpEdit

    Public rilCosAccQtySource As New RepositoryItemGridLookUpEdit
    Public dtCosAccQtySource As New DataTable
    Public taCosAccQtySource As New MySqlDataAdapter

    Public dtRfqMa As New DataTable
    Public taRfqMa As New MySqlDataAdapter
    Public sqlRfqMa As String = "SELECT * FROM rfqma"

    Public dtPrjState As New DataTable
    Public taPrjState As New MySqlDataAdapter
    Public rilPrjState As New RepositoryItemGridLookUpEdit

    Public dtPrjRole As New DataTable
    Public taPrjRole As New MySqlDataAdapter
    Public rilPrjRole As New RepositoryItemGridLookUpEdit

    Public dt_WhsStockType As New DataTable
    Public ta_WhsStockType As New MySqlDataAdapter

    Public dt_WhsStoreType As New DataTable
    Public ta_WhsStoreType As New MySqlDataAdapter

    Public DT_PrjType As New DataTable
    Public TA_PrjType As New MySqlDataAdapter
    Public gluPrjType As New RepositoryItemGridLookUpEdit

    ''' <summary>
    ''' Project Priority
    ''' </summary>
    ''' <remarks></remarks>
    Public dtPrjPriority As New DataTable
    Public taPrjPriority As New MySqlDataAdapter
    Public rilPrjPriority As New RepositoryItemGridLookUpEdit

    Public rilAddCompany As New RepositoryItemGridLookUpEdit
    Public gluContactCompany As New RepositoryItemGridLookUpEdit
    Public dtPrjContactCategories As New DataTable
    Public taPrjContactCategories As New MySqlDataAdapter
    Public rilPrjContactCategories As New RepositoryItemGridLookUpEdit

    Public dtModules As New DataTable
    Public taModules As New MySqlDataAdapter
    Public rilModule As New RepositoryItemGridLookUpEdit

    Public DT_PrjCostItems As New DataTable
    Public TA_PrjCostItems As New MySqlDataAdapter

    Public dt_cmopaycl As New DataTable
    Public ta_cmopaycl As New MySqlDataAdapter

    Public dtRilCostAccounts As New DataTable
    Public taRilCostAccounts As New MySqlDataAdapter
    Public rilCostAccounts As New RepositoryItemGridLookUpEdit

    Public DT_PrjPayItems As New DataTable
    Public TA_PrjPayItems As New MySqlDataAdapter
    Public DT_CostType As New DataTable
    Public TA_CostType As New MySqlDataAdapter
    Public rilResLibCodeDesc As New RepositoryItemGridLookUpEdit
    Public rilResLibCode As New RepositoryItemGridLookUpEdit

    Public rilResType As New RepositoryItemLookUpEdit
    Public rilCmoGridLayouts As New RepositoryItemLookUpEdit
    Public rilWoLayouts As New RepositoryItemLookUpEdit
    Public rilWoInfoLayouts As New RepositoryItemLookUpEdit
    Public rilGridLayouts As New RepositoryItemLookUpEdit
    Public DT_GLCostType As New DataTable
    Public TA_GLCostType As New MySqlDataAdapter

    Public DT_Assets As New DataTable
    Public TA_Assets As New MySqlDataAdapter
    Public rilAssets As New RepositoryItemGridLookUpEdit
    Public dtAssetRates As New DataTable
    Public taAssetRates As New MySqlDataAdapter
    Public rilAssetRates As New RepositoryItemGridLookUpEdit

    Public DT_ResType As New DataTable
    Public TA_ResType As New MySqlDataAdapter

    Public dtAddCoCnInfo As New DataTable
    Public taAddCoCnInfo As New MySqlDataAdapter
    Public gluAddCoFnLn As New RepositoryItemGridLookUpEdit
    Public iluAddCoFnLn As New RepositoryItemLookUpEdit
    Public rilAddFnLnCo As New RepositoryItemGridLookUpEdit
    Public gluContact As New RepositoryItemGridLookUpEdit

    Public DT_PrjSt As New DataTable
    Public TA_PrjSt As New MySqlDataAdapter
    Public rilPrjSt As New RepositoryItemLookUpEdit

    Public DT_PrjStPh As New DataTable
    Public TA_PrjStPh As New MySqlDataAdapter
    Public gluPrjStPh As New RepositoryItemGridLookUpEdit


    Public dtResourceTrackingLabor As New DataTable
    Public taResourceTrackingLabor As New MySqlDataAdapter

    Public dtHrPayLog As New DataTable
    Public taHrPayLog As New MySqlDataAdapter

    Public rilEmployees As New RepositoryItemGridLookUpEdit
    Public rilResourceTrackingLabor As New RepositoryItemGridLookUpEdit

    Public dtAddUsers As New DataTable
    Public taAddUsers As New MySqlDataAdapter
    Public rilAddUsers As New RepositoryItemGridLookUpEdit

    Public DT_AddCoTy As New DataTable
    Public TA_AddCoTy As New MySqlDataAdapter
    Public rilAddCoTy As New RepositoryItemGridLookUpEdit
    Public DT_AddCoLiCl As New DataTable
    Public TA_AddCoLiCl As New MySqlDataAdapter
    Public rilAddCoLiCL As New RepositoryItemGridLookUpEdit

    Public dtWorkOrderStatus As New DataTable
    Public taWorkOrderStatus As New MySqlDataAdapter
    Public rilCorSt As New RepositoryItemLookUpEdit

    Public DT_prjprotype As New DataTable
    Public TA_prjprotype As New MySqlDataAdapter
    Public DT_prjprostatus As New DataTable
    Public TA_prjprostatus As New MySqlDataAdapter

    Public dt_lead_status As New DataTable
    Public ta_lead_status As New MySqlDataAdapter
    Public dt_lead_rating As New DataTable
    Public ta_lead_rating As New MySqlDataAdapter
    Public DT_InvSt As New DataTable
    Public TA_InvSt As New MySqlDataAdapter
    Public rilInvSt As New RepositoryItemLookUpEdit
    Public DT_SubmSt As New DataTable
    Public TA_SubmSt As New MySqlDataAdapter
    Public rilSubmSt As New RepositoryItemGridLookUpEdit
    ''' <summary>
    ''' Project Response Assignment Type
    ''' </summary>
    Public dtPrcRespAssignType As New DataTable
    Public taPrcRespAssignType As New MySqlDataAdapter
    Public rilPrcRespAssignType As New RepositoryItemGridLookUpEdit

    ''' <summary>
    ''' Bluestake Status
    ''' </summary>
    Public dt_blustatus As New DataTable
    Public ta_blustatus As New MySqlDataAdapter
    Public rilBluStatus As New RepositoryItemGridLookUpEdit

    Public dtTaskType As New DataTable
    Public taTaskType As New MySqlDataAdapter
    Public rilTaskType As New RepositoryItemGridLookUpEdit
    Public dtTaskPriority As New DataTable
    Public taTaskPriority As New MySqlDataAdapter
    Public rilTaskPriority As New RepositoryItemGridLookUpEdit
    Public dtRfqCnStatus As New DataTable
    Public taRfqCnStatus As New MySqlDataAdapter
    Public rilRfqStatus As New RepositoryItemGridLookUpEdit
    Public dtTaskCategory As New DataTable
    Public taTaskCategory As New MySqlDataAdapter
    Public rilTaskCategory As New RepositoryItemGridLookUpEdit

    Public DT_OrdMaStatus As New DataTable
    Public TA_OrdMaStatus As New MySqlDataAdapter

    Public DT_TimeType As New DataTable
    Public TA_TimeType As New MySqlDataAdapter
    Public rilTimeType As New RepositoryItemGridLookUpEdit

    Public dtHdrLogoOriententation As New DataTable
    Public taHdrLogoOrientation As New MySqlDataAdapter
    Public rilHdrLogoOrientation As New RepositoryItemGridLookUpEdit

    Public dtResourceCodeStyle As New DataTable
    Public taResourceCodeStyle As New MySqlDataAdapter
    Public rilResourceCodeStyle As New RepositoryItemGridLookUpEdit

    Public rilTimeSheetStatus As New RepositoryItemGridLookUpEdit
    Public dtTimeSheetStatus As New DataTable
    Public taTimeSheetStatus As New MySqlDataAdapter
    Public sqlCostAccLib As String = "SELECT * FROM cmocosacclib"
    Public dtCostAccLib As New DataTable
    Public taCostAccLib As New MySqlDataAdapter
    Public rilCostAccLib As New RepositoryItemGridLookUpEdit
    ' Get all dropdowns
    Public Sub SetupDropDowns()
        SetupModules()
        LoadDefaultTables()
        SetupPrjStPhDropDown()
        SetupPrjFolders()
        SetupPrjTypeDropDown()
        SetupWorkOrderTypes()
        SetupDropAddInfo()
        SetupDropDownEmployee()
        SetupDropDownAddUsers()
        SetupDropDownUM()
        SetupEntity(15, dtPrjRole, taPrjRole, rilPrjRole, "")
        SetupEntity(14, dtPrjState, taPrjState, rilPrjState, "")
        SetupGridColumns()
        SetupEntity(26, dtPrjPriority, taPrjPriority, rilPrjPriority, "")
        SetupLayoutLookups()
        SetupCostSources()
        ' The shared check editor stores 1 and 0 instead of True and False, so ticking a bound
        ' cell writes 1 and clearing it writes 0.
        checkEdit.ValueChecked = 1
        checkEdit.ValueUnchecked = 0
    End Sub
    Public Sub RefreshResourceLibrary(ClearData As Boolean)
        ' ClearData goes straight through to FillDatatable. The adapter runs whatever select text
        ' SetupResourceLibrary last left on taResourceLibrary, which is the query that includes
        ' the WorkTaskUtilization count.
        FillDatatable(dtResourceLibrary, taResourceLibrary, ClearData)
    End Sub
    Public Sub SetupModules()
        ' An empty column collection means the table was never loaded. Once LoadDataTable has
        ' built the schema, the else branch only refills rows, so the editor configuration below
        ' runs a single time.
        If dtModules.Columns.Count = 0 Then
            LoadDataTable(dtModules, taModules, "SELECT * FROM settings_instance WHERE SettingModule ='Module' AND SettingValue ='1'", True)
            rilModule.DataSource = dtModules
            DefaultRepGridItemLookup(rilModule, False)
            With rilModule
                With .View
                    With .Columns("SettingId")
                        .Visible = True
                        .Caption = "Module"
                    End With
                End With
                ' Value and display both use SettingId, so the value written into a bound field is
                ' the same text the user picks.
                .ValueMember = "SettingId" : .DisplayMember = "SettingId"
            End With
        Else
            FillDatatable(dtModules, taModules, True)
        End If
    End Sub
    Public Sub SetupCostAccLib()
        If dtCostAccLib.Columns.Count = 0 Then
            LoadData(DS_CompanyData, dtCostAccLib, taCostAccLib, sqlCostAccLib, "cmocosacclib", True)
            SetupAutoIncrement(taCostAccLib, "CmoCosAccLibId")
            rilCostAccLib.DataSource = dtCostAccLib
            DefaultRepGridItemLookup(rilCostAccLib, False)
            ' DataColumn.DefaultValue gives every row later added to dtCostAccLib the unit held in
            ' userDefUM when this line runs. Changing userDefUM afterwards does not reach the
            ' column unless the table is built again.
            dtCostAccLib.Columns("CmoCosAccLibUm").DefaultValue = userDefUM
            With rilCostAccLib : With .View : With .Columns("CmoCosAccLibCode") : .Visible = True : .Caption = "Cost Account Code" : End With
                    With .Columns("CmoCosAccLibDesc") : .Visible = True : .Caption = "Cost Account Code" : End With : End With
                ' The editor stores CmoCosAccLibId but shows the description, so two library rows
                ' with the same description look alike in a closed cell.
                .ValueMember = "CmoCosAccLibId"
                .DisplayMember = "CmoCosAccLibDesc"
            End With
        Else
            ' Rows already held are dropped before the refill, so the table ends up with only what
            ' the query returns now.
            dtCostAccLib.Clear()
            FillDatatable(dtCostAccLib, taCostAccLib, False)
        End If
    End Sub
    Public Sub SetupLayoutLookups()
        ' Lists Projects layouts that are global or belong to curUser, ordered by description.
        ' curUser is copied into the text now. SetupGridLayouts uses sql only while dtPriroLioLayouts
        ' has no columns, so later calls refill with the query built on the first call.
        Dim sql As String = "SELECT * FROM vwgrids WHERE AlvariaGridName='Projects' AND (alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" & curUser & ") ORDER BY alvaria_grid_Desc"
        SetupGridLayouts(dtPriroLioLayouts, rilPriroLioLayouts, sql, taPriroLioLayouts)
    End Sub

    Public Sub SetupPrjCostAccounts()
        If dtPrjCostAccountLookup.Columns.Count = 0 Then
            ' @Prj limits the lookup table to one project's cost accounts. dtPrjCostAccounts below
            ' reads the same view with no filter, so it holds the accounts of every project.
            Dim sql As String = "SELECT * FROM v_cosacc_lookup WHERE PrjMaId=@Prj"
            Using cn As MySqlConnection = New MySqlConnection(csPrirolio)
                cn.Open()
                Dim cmd As New MySqlCommand(sql, cn)
                ' cmd carries parPrjId, so each run of this command returns rows for whatever
                ' parPrjId.Value is at that moment. No Value is assigned here before the first
                ' load.
                parPrjId = New MySqlParameter("@Prj", MySqlDbType.Int32)
                cmd.Parameters.Add(parPrjId)
                LoadDataTableCmd(taPrjCostAccountsLookup, cmd, dtPrjCostAccountLookup, False)
                parFillUser.Value = 0
                Dim sql2 As String = "SELECT * FROM v_cosacc_lookup"
                Dim cmd2 As New MySqlCommand(sql2, cn)
                LoadDataTableCmd(taPrjCostAccounts, cmd2, dtPrjCostAccounts, False)

                taPrjCostAccounts.Fill(dtPrjCostAccounts)
                rilPrjCostAccountsLookup.DataSource = dtPrjCostAccountLookup
                DefaultRepGridItemLookup(rilPrjCostAccountsLookup, False)

                rilPrjCostAccounts.DataSource = dtPrjCostAccounts
                DefaultRepGridItemLookup(rilPrjCostAccounts, False)
            End Using
            ' Both cost-account editors store CmoCosAccId and show CostAccount, and they differ
            ' only in their source table. A cell using rilPrjCostAccountsLookup offers one
            ' project's accounts, while rilPrjCostAccounts can resolve an id from any project.
            With rilPrjCostAccounts
                With .View
                    With .Columns("CostAccount") : .Visible = True : .Caption = "Account" : End With
                    .OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
                End With
                .ValueMember = "CmoCosAccId"
                .DisplayMember = "CostAccount"
            End With
            With rilPrjCostAccountsLookup
                With .View
                    With .Columns("CostAccount") : .Visible = True : .Caption = "Account" : End With
                    .OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
                End With
                .ValueMember = "CmoCosAccId"
                .DisplayMember = "CostAccount"
            End With
        Else
            ' Only the all-projects table is refreshed here. The per-project lookup table keeps
            ' its rows until its parameterised command runs again.
            dtPrjCostAccounts.Clear()
            FillDatatable(dtPrjCostAccounts, taPrjCostAccounts, False)
        End If
    End Sub
    ''' <summary>
    ''' Reloads contacts and users through their stored commands. The editors need no rebinding
    ''' because their DataSource is still the same DataTable objects.
    ''' </summary>
    Public Sub UpdateAddDrp()
        dtAddCoCnInfo.Clear()
        FillDatatable(dtAddCoCnInfo, taAddCoCnInfo, False)
        dtAddUsers.Clear()
        FillDatatable(dtAddUsers, taAddUsers, False)
    End Sub
    Public Sub SetupReportDropDown()
        ' NullText is cleared so a cell with no report shows blank. The editor stores rptId and
        ' shows rptDescription in a 300-pixel column.
        With rilReport
            .DataSource = dtReportMaster
            .ValueMember = "rptId"
            .DisplayMember = "rptDescription"
            .NullText = ""
            DefaultRepGridItemLookup(rilReport, False)
            With .View
                With .Columns("rptDescription")
                    .Caption = "Description"
                    .Width = 300
                    .Visible = True
                End With
            End With
        End With
    End Sub
    ''' <summary>
    ''' The dtRfqMa parameter hides the module field of the same name, so the editor binds to the
    ''' table the caller passes, not to the module's dtRfqMa. That table must already have an
    ''' RfqMaDe column, because the View column lookup below reads it.
    ''' </summary>
    Public Sub SetupRfqDropDown(rilRfq As RepositoryItemGridLookUpEdit, ByVal dtRfqMa As DataTable, ByVal taRfqMa As MySqlDataAdapter)
        With rilRfq
            .DataSource = dtRfqMa : .ValueMember = "RfqMaId" : .DisplayMember = "RfqMaDe" : .NullText = ""
            DefaultRepGridItemLookup(rilRfq, False)
            With .View
                With .Columns("RfqMaDe") : .Caption = "Description" : .Width = 300 : .Visible = True : End With
            End With
        End With
    End Sub
    ''' <summary>
    ''' At startup, SetupDropDowns reaches the document tables only through this call.
    ''' </summary>
    Public Sub LoadDefaultTables()

        LoadDocumentsTable()
    End Sub
    Public Sub UpdateDocBlob()
        UpdateDatatable(dtDocBlob, taDocBlob, "")
    End Sub
    Public Sub LoadDocumentsTable()

        ' One connection is opened for both first-time loads and is disposed at End Using,
        ' whichever branches run.
        Using cn As MySqlConnection = New MySqlConnection(csPrirolio)
            cn.Open()

            ' dtDocBlob has no else branch. A repeat call leaves its rows alone, and its contents
            ' change only when a caller refills it with a new parDocBlobId value.
            If dtDocBlob.Columns.Count = 0 Then
                Dim sql2 As String = "SELECT * FROM docmaster WHERE DocMaId=@parDocMaId"
                Dim cmdDocBlob As MySqlCommand = New MySqlCommand(sql2, cn)
                With parDocBlobId
                    .Direction = ParameterDirection.Input
                    .ParameterName = "@parDocMaId"
                    .MySqlDbType = MySqlDbType.Int32
                    ' 0 is only the starting value of the shared parameter. Any caller that sets
                    ' parDocBlobId.Value afterwards changes which docmaster row the next run of
                    ' this command returns.
                    .Value = 0
                End With
                cmdDocBlob.Parameters.Add(parDocBlobId)
                LoadDataTableCmd(taDocBlob, cmdDocBlob, dtDocBlob, False)
                SetupAutoIncrement(taDocBlob, "DocMaId")
            End If
            ' Associated documents are picked by two values together. With table value T and
            ' parent 42, only rows where DocAssignTable = T and DocAssignId = 42 come back.
            If dtAssociatedDocuments.Columns.Count = 0 Then
                Dim sql As String = "SELECT * FROM vwdocumentassignment WHERE DocAssignTable=@parAssignmentTable AND DocAssignId=@parAssignmentParent"
                Dim cmdDocs As MySqlCommand = New MySqlCommand(sql, cn)

                With parAssociatedDocumentsParentId
                    .Direction = ParameterDirection.Input
                    .ParameterName = "@parAssignmentParent"
                    .MySqlDbType = MySqlDbType.Int32
                    .Value = 0
                End With
                With parAssociatedDocumentsParentTable
                    .Direction = ParameterDirection.Input
                    .ParameterName = "@parAssignmentTable"
                    .MySqlDbType = MySqlDbType.VarChar
                    .Value = ""
                End With
                ' The parameters are added id first, while the SQL names the table first.
                ' MySqlConnector binds by the @ names, so the order of adding does not matter.
                cmdDocs.Parameters.Add(parAssociatedDocumentsParentId)
                cmdDocs.Parameters.Add(parAssociatedDocumentsParentTable)
                LoadDataTableCmd(taAssociatedDocuments, cmdDocs, dtAssociatedDocuments, False)
            Else
                ' Later calls only clear the rows and do not refill them. The table stays empty
                ' until a caller sets both parameters and fills it again.
                dtAssociatedDocuments.Clear()
            End If
        End Using
    End Sub
    ''' <summary>
    ''' The query must alias its columns as ValueMember and DisplayMember, because the editor and
    ''' the View column lookup use those exact names. A new DataSet, table and adapter are made on
    ''' each call and kept only through ril.DataSource. There is therefore no refill path, and
    ''' calling again swaps in a fresh list.
    ''' </summary>
    Public Sub PrjDropDown(sql As String, ByRef ril As RepositoryItemGridLookUpEdit)
        Dim ds As New DataSet, dt As New DataTable, ta As New MySqlDataAdapter
        LoadData(ds, dt, ta, sql, "ril", False)
        With ril
            .DataSource = dt
            .DisplayMember = "DisplayMember"
            .ValueMember = "ValueMember"
            DefaultRepGridItemLookup(ril, False)
            With .View.Columns("DisplayMember")
                .Caption = "Description"
                .Width = 400
                .Visible = True
                .SortOrder = ColumnSortOrder.Ascending
            End With
        End With
    End Sub

    Public Sub SetupWorkOrdersDropdown()
        ' CorMaId 305 with CorMaDe "Pump repair" shows as "305 Pump repair". The display text is a
        ' string, so the ascending sort is textual: "1005 …" comes before "305 …". PrjMaId and
        ' CorMaStId travel in each row but are not shown.
        Dim sql As String = "SELECT CorMaId AS ValueMember, CONCAT(CorMaId,' ',CorMaDe) AS DisplayMember,PrjMaId,CorMaStId FROM corma"
        If dtWorkOrders.Columns.Count = 0 Then
            LoadData(DS_CompanyData, dtWorkOrders, taWorkOrders, sql, "corma", True)
            With rilWorkOrders
                .DataSource = dtWorkOrders
                .ValueMember = "ValueMember"
                .DisplayMember = "DisplayMember"
                DefaultRepGridItemLookup(rilWorkOrders, False)
                With .View.Columns("DisplayMember")
                    .Caption = "Work Order"
                    .Width = 400
                    .Visible = True
                    .SortOrder = ColumnSortOrder.Ascending
                End With
            End With
        Else
            FillDatatable(dtWorkOrders, taWorkOrders, True)
        End If
    End Sub
    Public Sub SetupGridColumns()
        If dtAlvariaGridColumns.Columns.Count = 0 Then
            LoadDataTable(dtAlvariaGridColumns, taAlvariaGridColumns, "SELECT * FROM seicolumns", True)
            ' These two columns are added to dtGridColumns, not to dtAlvariaGridColumns, so the editor
            ' can bind before any rows exist. This runs only while dtAlvariaGridColumns is unloaded;
            ' adding a column named Caption a second time would throw DuplicateNameException.
            Dim cptCol As DataColumn = New DataColumn("Caption", GetType(String))
            Dim fldName As DataColumn = New DataColumn("FieldName", GetType(String))
            dtGridColumns.Columns.Add(cptCol)
            dtGridColumns.Columns.Add(fldName)
            With rilGridColumns : .DataSource = dtGridColumns : .DisplayMember = "Caption" : .ValueMember = "FieldName" : End With
            DefaultRepGridItemLookup(rilGridColumns, False)

            With rilGridColumns
                With .View
                    With .Columns("Caption")
                        .Caption = "Column"
                        .Width = 400
                        .Visible = True
                        .SortOrder = ColumnSortOrder.Ascending
                    End With
                End With
            End With
        Else
            ' Only the column list is refilled. dtGridColumns keeps the two columns added above
            ' and whatever rows it holds.
            FillDatatable(dtAlvariaGridColumns, taAlvariaGridColumns, True)
        End If
    End Sub
    Public Sub SetupTimeType()
        If DT_TimeType.Columns.Count = 0 Then
            ' Only pay types with TimePayTypeActive = 1 are loaded. With no else branch, a type
            ' switched on or off after the first call does not appear until the table is built
            ' again.
            LoadData(DS_CompanyData, DT_TimeType, TA_TimeType, "SELECT * FROM timepay_type WHERE TimePayTypeActive =1", "timepay_type", True)
            With rilTimeType
                .DataSource = DT_TimeType
                .ValueMember = "TimePayTypeId"
                .DisplayMember = "TimePayTypeDesc"
                DefaultRepGridItemLookup(rilTimeType, False)
                With .View
                    With .Columns("TimePayTypeDesc")
                        .Caption = "Description"
                        .Visible = True
                    End With
                End With
            End With
        End If
    End Sub
    Public Sub UpdateLibResources()
        UpdateDatatable(dtResourceLibrary, taResourceLibrary, "SELECT * FROM cmoresli")
    End Sub
    Public Sub SetupHrPayLog()
    End Sub
    Public Sub SetupResourceLibrary()
        ' These two run on every call, before the branch, so rilResType and rilFuelType are set up
        ' whichever way the branch goes. SetupDropDownTrades runs only on the first load.
        SetupDropDownResType()
        SetupFuelType()
        If dtResourceLibrary.Columns.Count = 0 Then
            SetupDropDownTrades()
            Dim sqlRes As String = "SELECT *,
(SELECT COUNT(*) FROM worktask_resources wtr WHERE wtr.ResourceId=CmoResLiUi) 'WorkTaskUtilization' FROM cmoresli "

            sqlRes = "SELECT * FROM cmoresli"

            Dim cmd As New MySqlCommand(sqlRes, New MySqlConnection(csPrirolio))

            ' The adapter is first loaded from the plain table query. Its select text is then
            ' switched to the same table plus a WorkTaskUtilization count, and the table is filled
            ' again. Every later fill through taResourceLibrary uses the switched text. A resource
            ' whose CmoResLiUi appears in three worktask_resources rows gets 3, and one with none
            ' gets 0.
            LoadDataTableCmd(taResourceLibrary, cmd, dtResourceLibrary, False)
            taResourceLibrary.SelectCommand.CommandText = "SELECT *,
(SELECT COUNT(*) FROM worktask_resources wtr WHERE wtr.ResourceId=CmoResLiUi) 'WorkTaskUtilization' FROM cmoresli "
            FillDatatable(dtResourceLibrary, taResourceLibrary, False)
            ' After each inserted row succeeds, LAST_INSERT_ID() is read and written into
            ' CmoResLiUi, so the local row carries the key the server gave it. It must use
            ' e.Command.Connection because MySQL keeps LAST_INSERT_ID per connection. Failed rows,
            ' updates and deletes are skipped by the test. The handler is attached only in this
            ' first-load branch, so it is added once while the table keeps its columns.
            AddHandler taResourceLibrary.RowUpdated,
            Sub(sender As Object, e As MySqlRowUpdatedEventArgs)
                If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
                    Dim getIdFromServer = New MySqlCommand("SELECT LAST_INSERT_ID();", e.Command.Connection)
                    Dim newIdFromServer As Long = CLng(getIdFromServer.ExecuteScalar)
                    e.Row("CmoResLiUi") = newIdFromServer
                End If
            End Sub
            ' Starting values for the equipment cost and flag columns are handed to
            ' SetDefaultValue by column name. All are 0 except the fuel type, tax and hours
            ' entries.
            SetDefaultValue(dtResourceLibrary, "CmoResLiEqpFuelCons", 0)
            SetDefaultValue(dtResourceLibrary, "CmoResLiEqpFuelCost", 0)
            SetDefaultValue(dtResourceLibrary, "CmoResLiEqpOwnCost", 0)
            SetDefaultValue(dtResourceLibrary, "CmoResLiEqpRepCost", 0)
            SetDefaultValue(dtResourceLibrary, "CmoResLiEqpMaintCost", 0)
            SetDefaultValue(dtResourceLibrary, "CmoResLiEqpWearCost", 0)
            SetDefaultValue(dtResourceLibrary, "CmoResLiEqpOwned", 0)
            SetDefaultValue(dtResourceLibrary, "CmoResLiBr", 0)
            SetDefaultValue(dtResourceLibrary, "CmoResLiEqpFuelType", 1)
            SetDefaultValue(dtResourceLibrary, "CmoResLiEqpOwnTotal", 0)
            SetDefaultValue(dtResourceLibrary, "CmoResLiEqpOwnTax", 0.08)
            SetDefaultValue(dtResourceLibrary, "CmoResLiEqpOwnHours", 160)
            SetDefaultValue(dtResourceLibrary, "InActive", 0)
            ' resLibLoaded is set only here, after the first load and editor setup. The refill
            ' branch leaves it unchanged.
            resLibLoaded = True
            ' One memo editor is shared by the description column of both lookups. With
            ' RowAutoHeight on, long descriptions wrap and the popup row grows to fit them.
            Dim memo As RepositoryItemMemoEdit = New RepositoryItemMemoEdit With {.WordWrap = True}
            ' rilResLibCodeDesc and rilResLibCode share the table, the stored value CmoResLiUi and
            ' the popup layout. They differ only in what the closed cell shows: the description
            ' CmoResLiDe here, and the code CmoResLiId below.
            With rilResLibCodeDesc
                .DataSource = dtResourceLibrary
                .ValueMember = "CmoResLiUi"
                DefaultRepGridItemLookup(rilResLibCodeDesc, False)
                .DisplayMember = "CmoResLiDe"
                With .View
                    .OptionsView.ColumnAutoWidth = False : .OptionsView.RowAutoHeight = True
                    With .Columns("CmoResLiUm")
                        .Visible = True
                        .Caption = "UM"
                        .Width = 60
                        .VisibleIndex = 2
                    End With
                    With .Columns("CmoResLiDe")
                        .Visible = True
                        .Caption = "Resource"
                        .VisibleIndex = 1
                        .Width = 400
                        .ColumnEdit = memo
                        .SortOrder = ColumnSortOrder.Ascending
                    End With
                    With .Columns("CmoResLiBr")
                        .Visible = True
                        .Caption = "Rate"
                        .Width = 100
                        .VisibleIndex = 3
                        ' "c2" formats the rate as currency with two decimals in the current
                        ' culture, so 85.5 shows as $85.50 under en-US.
                        .DisplayFormat.FormatType = FormatType.Numeric
                        .DisplayFormat.FormatString = "c2"
                    End With
                End With
                ' With column auto width off, the visible columns add up to 60 + 400 + 100 = 560
                ' pixels. The popup opens at 660 by 300.
                .PopupWidthMode = PopupWidthMode.ContentWidth
                .PopupFormSize = New Size(660, 300)
            End With
            With rilResLibCode
                .DataSource = dtResourceLibrary
                .DisplayMember = "CmoResLiId"
                .ValueMember = "CmoResLiUi"
                DefaultRepGridItemLookup(rilResLibCode, False)

                With .View
                    .OptionsView.ColumnAutoWidth = False
                    .OptionsView.RowAutoHeight = True
                    With .Columns("CmoResLiUm")
                        .Visible = True
                        .Caption = "UM"
                        .Width = 60
                        .VisibleIndex = 2
                    End With
                    With .Columns("CmoResLiDe")
                        .Visible = True
                        .Caption = "Resource"
                        .VisibleIndex = 1
                        .Width = 400
                        .ColumnEdit = memo
                        .SortOrder = ColumnSortOrder.Ascending
                    End With
                    With .Columns("CmoResLiBr")
                        .Visible = True
                        .Caption = "Rate"
                        .Width = 100
                        .VisibleIndex = 3
                        .DisplayFormat.FormatType = FormatType.Numeric
                        .DisplayFormat.FormatString = "c2"
                    End With
                End With
                .PopupWidthMode = PopupWidthMode.ContentWidth
                .PopupFormSize = New Size(660, 300)
            End With
        Else
            FillDatatable(dtResourceLibrary, taResourceLibrary, True)
        End If
    End Sub
    Public Sub LoadOrdItemStatus()
        ' Order item statuses go into ds_Purchasing rather than DS_CompanyData, and no editor is
        ' bound here. Only the first call queries.
        If DT_OrdSt.Columns.Count = 0 Then
            Dim sql As String = "SELECT * FROM ordst  ORDER BY OrdStDe"
            LoadData(ds_Purchasing, DT_OrdSt, TA_OrdSt, sql, "ordst", True)
        End If
    End Sub
    Public Sub SetupOrdMaStatus()
        ' Loaded once into DS_CompanyData, ordered by description, with no editor bound and no
        ' refill on later calls.
        If DT_OrdMaStatus.Columns.Count = 0 Then
            Dim sql As String = "SELECT * FROM ordmastatus  ORDER BY OrdMaStatusDe"
            LoadData(DS_CompanyData, DT_OrdMaStatus, TA_OrdMaStatus, sql, "ordmastatus", True)
        End If
    End Sub
    Public Sub SetupFuelType()
        If dtLibFuel.Columns.Count = 0 Then
            Dim sql As String = "SELECT * FROM cmoreslifuel "
            LoadData(DS_CompanyData, dtLibFuel, taLibFuel, sql, "cmoreslifuel", True)
            With rilFuelType
                .DataSource = dtLibFuel
                .ValueMember = "CmoResLiFuelId"
                .DisplayMember = "CmoResLiFuelDesc"
                ' rilFuelType is a plain LookUpEdit item, so its columns are reached through
                ' .Columns instead of .View.Columns as with the grid lookups.
                DefaultRepositoryItemLookup(rilFuelType)
                With .Columns("CmoResLiFuelDesc")
                    .Visible = True
                    .Caption = "Fuel Type"
                End With

            End With
        Else
            dtLibFuel.Clear()
            FillDatatable(dtLibFuel, taLibFuel, False)
        End If
    End Sub

    Public Sub SetupIssTypCat()
        SetupEntity(8, dtTaskType, taTaskType, rilTaskType, "")
        ' NullText is set after SetupEntity, so empty task type, category and priority cells read
        ' "Unassigned" whatever SetupEntity set before.
        rilTaskType.NullText = "Unassigned"
        SetupEntity(9, dtTaskCategory, taTaskCategory, rilTaskCategory, "")
        rilTaskCategory.NullText = "Unassigned"
        SetupEntity(10, dtTaskPriority, taTaskPriority, rilTaskPriority, "")
        rilTaskPriority.NullText = "Unassigned"
    End Sub
    Public Sub SetupBluestakeStatus()
        SetupEntity(17, dt_blustatus, ta_blustatus, rilBluStatus, "")
    End Sub
    Public Sub SetupPrcRespAssignments()
        SetupEntity(19, dtPrcRespAssignType, taPrcRespAssignType, rilPrcRespAssignType, "")
    End Sub
    Public Sub SetupPrjSubmittalStatus()
        SetupEntity(6, DT_SubmSt, TA_SubmSt, rilSubmSt, "")
    End Sub
    Public Sub SetupPrjFolders()
        ' Folders load once from projectfolders. Later calls refill the rows, and the editor keeps
        ' ProjectFolderId as its value.
        If dtProjectFolders.Columns.Count = 0 Then
            LoadDataTable(dtProjectFolders, taProjectFolders, "SELECT * FROM projectfolders", True)
            With rilPrjFolders
                .DataSource = dtProjectFolders
                .ValueMember = "ProjectFolderId"
                .DisplayMember = "ProjectFolderDesc"
                DefaultRepGridItemLookup(rilPrjFolders, False)
                rilPrjFolders.View.Columns("ProjectFolderDesc").Visible = True
            End With
        Else
            FillDatatable(dtProjectFolders, taProjectFolders, True)
        End If
    End Sub

    Public Sub SetupPrjStPhDropDown()
        ' Two loads run one after the other: system statuses from prjst, then phases from prjstph.
        ' Each has its own column-count check, so one can be refilled while the other loads for
        ' the first time.
        If DT_PrjSt.Columns.Count = 0 Then
            Dim sql As String = "SELECT * FROM prjst "
            LoadData(DS_CompanyData, DT_PrjSt, TA_PrjSt, sql, "prjst", True)
            With rilPrjSt
                .DataSource = DT_PrjSt
                .ValueMember = "PrjStId"
                .DisplayMember = "PrjStDe"
                DefaultRepositoryItemLookup(rilPrjSt)
                .NullText = ""
                With .Columns("PrjStDe")
                    .Visible = True
                    .Caption = "System Status"
                End With
            End With
        Else
            DT_PrjSt.Clear()
            FillDatatable(DT_PrjSt, TA_PrjSt, False)
        End If
        If DT_PrjStPh.Columns.Count = 0 Then
            ' Rows arrive ordered by PrjStPhSequence and then by description. No SortOrder is set
            ' on the editor column here, so that query order is what the list starts from.
            Dim sql1 As String = "SELECT * FROM prjstph  ORDER BY PrjStPhSequence,PrjStPhDe "
            LoadData(DS_CompanyData, DT_PrjStPh, TA_PrjStPh, sql1, "prjstph", True)
            With gluPrjStPh
                .DataSource = DT_PrjStPh
                .ValueMember = "PrjStPhId"
                .DisplayMember = "PrjStPhDe"
                DefaultRepGridItemLookup(gluPrjStPh, False)
                gluPrjStPh.NullText = ""
                With gluPrjStPh
                    With .View
                        With .Columns("PrjStPhDe")
                            .Visible = True
                            .Caption = "Status"
                        End With
                    End With
                End With
            End With
        Else
            DT_PrjStPh.Clear()
            FillDatatable(DT_PrjStPh, TA_PrjStPh, False)
        End If
    End Sub
    Public Sub SetupCostSources()
        ' Loaded once. Without an else branch, later calls keep the cost sources as first read.
        If dt_CostSource.Columns.Count = 0 Then
            Dim sql As String = "SELECT * FROM cmocostsource"
            LoadData(DS_CompanyData, dt_CostSource, ta_CostSource, sql, "cmocostsource", True)

            With rilCostSource
                .DataSource = dt_CostSource
                .DisplayMember = "CmoCostSourceDesc"
                .ValueMember = "CmoCostSourceId"
                DefaultRepositoryItemLookup(rilCostSource)
                With .Columns("CmoCostSourceDesc")
                    .Caption = "Cost Source"
                    .Width = 150
                    .Alignment = HorzAlignment.Near
                    .Visible = True
                End With

            End With
        End If
    End Sub

    Private Sub SetupDrpBillingReport()
        Dim dtDrp As New DataTable, taDrp As New MySqlDataAdapter
        LoadData(DS_CompanyData, dtDrp, taDrp, "SELECT * FROM drplist WHERE DrpListParent='PrjMaBillingReport'", "drplistprjbillingreport", True)
    End Sub

    Public Sub UpdatePayLibrary()
        ' Saving the pay library is handed to clsEstLibCostModel.UpdatePayItems, and no table in
        ' this module is touched.
        clsEstLibCostModel.UpdatePayItems()
    End Sub
    Public Sub SetupDropDownInvStatus()
        If DT_InvSt.Columns.Count = 0 Then
            ' Invoice statuses arrive ordered by description. Like several loaders here, there is
            ' no refill branch.
            Dim sql As String = "SELECT * FROM arimastatus ORDER BY AriMaStatusDe"
            LoadData(DS_CompanyData, DT_InvSt, TA_InvSt, sql, "arimastatus", True)
            With rilInvSt
                .DataSource = DT_InvSt
                DefaultRepositoryItemLookup(rilInvSt)
                .ValueMember = "AriMaStatusId"
                .DisplayMember = "AriMaStatusDe"
                With .Columns("AriMaStatusDe")
                    .Caption = "Description"
                    .Visible = True
                End With
            End With
        End If
    End Sub
    Private Sub SetupPrjTypeDropDown()
        ' Project types load once and the editor stores PrjTyId. Later calls refill through
        ' TA_PrjType.
        If DT_PrjType.Columns.Count = 0 Then

            Dim sql As String = "SELECT * FROM prjty "
            LoadData(DS_CompanyData, DT_PrjType, TA_PrjType, sql, "prjty", True)
            With gluPrjType
                .DataSource = DT_PrjType
                .ValueMember = "PrjTyId"
                .DisplayMember = "PrjTyDe"
                DefaultRepGridItemLookup(gluPrjType, False)
                gluPrjType.NullText = ""
                With gluPrjType.View.Columns("PrjTyDe")
                    .Visible = True
                    .Caption = "Description"
                End With
            End With
        Else
            FillDatatable(DT_PrjType, TA_PrjType, True)
        End If
    End Sub
    Private Sub SetupWhsStoresDropDown()
        ' There is no column-count check here, so each call runs LoadData on whsstore again.
        LoadData(DS_CompanyData, dt_whsstores, ta_whsstores, "SELECT * FROM whsstore", "whsstore", True)
    End Sub
    Private Sub SetupWhsStoreTypeDropDown()
        ' This also has no column-count check, so every call reruns the ordered whsstoretype
        ' query.
        LoadData(DS_CompanyData, dt_WhsStoreType, ta_WhsStoreType, "SELECT * FROM whsstoretype ORDER BY WhsStoreTypeDesc ", "whsstoretype", True)
    End Sub
    Private Sub SetupDropDownPrjProStatus()
        Dim sqlprjprost As String = "SELECT * FROM prjprosta  ORDER BY PrjProStatusDesc"
        LoadData(DS_CompanyData, DT_prjprostatus, TA_prjprostatus, sqlprjprost, "prjprosta", True)
    End Sub

    Public Sub SetupDropDownPrjCnCat()
        SetupEntity(11, dtPrjContactCategories, taPrjContactCategories, rilPrjContactCategories, "")
    End Sub
    Public Sub SortAddDrpDown()
        ' BeginSort and EndSort make gluAddCoFnLn's view apply its ascending sort again, so rows
        ' added by a refill show in order. The method is wired to BeforePopup on three editors,
        ' and in each case it re-sorts gluAddCoFnLn's view. VB accepts this parameterless method
        ' as the handler.
        gluAddCoFnLn.View.BeginSort() : gluAddCoFnLn.View.EndSort()
    End Sub
    Public Sub SetupDropAddInfo()
        ' The rilAddCoTy and rilAddCoLiCL setup runs on every call and reads DT_AddCoTy and
        ' DT_AddCoLiCl as they are at that moment. Only the contact editors further down sit
        ' behind the column-count check.
        With rilAddCoTy
            .DataSource = DT_AddCoTy : .ValueMember = "AddCoTyId" : .DisplayMember = "AddCoTyDe"
            DefaultRepGridItemLookup(rilAddCoTy, False)
            With .View.Columns("AddCoTyDe")
                .Visible = True : .Caption = "Descrption"
                .MinWidth = 300 : .VisibleIndex = 1
            End With
        End With
        With rilAddCoLiCL
            ' The closed cell shows AddCoLiClCoDe. The popup shows the license code first
            ' (VisibleIndex 0) and the description after it.
            .DataSource = DT_AddCoLiCl : .ValueMember = "AddCoLiClId" : .DisplayMember = "AddCoLiClCoDe"
            DefaultRepGridItemLookup(rilAddCoLiCL, False)
            With .View.Columns("AddCoLiClDe")
                .Visible = True : .Caption = "Descrption"
                .MinWidth = 300 : .VisibleIndex = 1
            End With
            With .View.Columns("AddCoLiClCo")
                .Visible = True : .Caption = "License"
                .MinWidth = 100 : .VisibleIndex = 0
            End With
        End With
        If dtAddCoCnInfo.Columns.Count = 0 Then
            ' The IS NOT NULL filter keeps every row keyable, because the primary key set on the
            ' next line cannot hold a null.
            LoadData(DS_AddMaster, dtAddCoCnInfo, taAddCoCnInfo, "SELECT * FROM vwaddcocninfo WHERE AddCoCnId IS NOT NULL", "addcocninfo", True)
            ' The primary key lets code find a contact by AddCoCnId with Rows.Find. Setting it
            ' throws if the view returns two rows with the same AddCoCnId.
            dtAddCoCnInfo.PrimaryKey = {dtAddCoCnInfo.Columns("AddCoCnId")}
            ' Four editors share dtAddCoCnInfo and all store AddCoCnId. They differ in the text
            ' they show: company-contact, contact-company, contact, or company name.
            With gluAddCoFnLn
                .DataSource = dtAddCoCnInfo : .ValueMember = "AddCoCnId" : .DisplayMember = "AddCoFnLn"
                DefaultRepGridItemLookup(gluAddCoFnLn, False)
                .View.OptionsView.ColumnAutoWidth = False
                With .View.Columns("AddCoFnLn") : .MinWidth = 400 : .Visible = True : .Caption = "Company-Contact" : .SortOrder = ColumnSortOrder.Ascending : End With
                .View.OptionsView.ShowAutoFilterRow = True
                .NullText = ""
                ' AddHandler sits inside the first-load branch, so each editor gets the handler
                ' once.
                AddHandler gluAddCoFnLn.BeforePopup, AddressOf SortAddDrpDown
            End With
            With rilAddFnLnCo
                .DataSource = dtAddCoCnInfo : .ValueMember = "AddCoCnId" : .DisplayMember = "AddFnLnCo"
                DefaultRepGridItemLookup(rilAddFnLnCo, False)
                With .View.Columns("AddFnLnCo") : .Visible = True : .Caption = "Contact-Company" : .SortOrder = ColumnSortOrder.Ascending : End With
                .View.OptionsView.ShowAutoFilterRow = True
                .NullText = ""
                AddHandler rilAddFnLnCo.BeforePopup, AddressOf SortAddDrpDown
            End With
            With gluContact
                .DataSource = dtAddCoCnInfo : .ValueMember = "AddCoCnId" : .DisplayMember = "AddCnFnLn"
                DefaultRepGridItemLookup(gluContact, False)
                With .View.Columns("AddCnFnLn") : .Visible = True : .Caption = "Contact" : .SortOrder = ColumnSortOrder.Ascending : End With
                .View.OptionsView.ShowAutoFilterRow = True
                .NullText = ""
                AddHandler gluContact.BeforePopup, AddressOf SortAddDrpDown
            End With

            ' rilAddCompany reads the companies table DT_AddCoMa and stores AddCoNu, a company
            ' number, not a contact id like the editors around it.
            With rilAddCompany
                .DataSource = DT_AddCoMa : .ValueMember = "AddCoNu" : .DisplayMember = "AddCoNm"
                DefaultRepGridItemLookup(rilAddCompany, False)
                With .View.Columns("AddCoNm") : .Visible = True : .Caption = "Company" : .SortOrder = ColumnSortOrder.Ascending : End With
                .View.OptionsView.ShowAutoFilterRow = True
                .NullText = ""
            End With
            With gluContactCompany
                ' This editor stores the contact id but shows the company name, so all contacts of
                ' one company display the same text.
                .DataSource = dtAddCoCnInfo : .ValueMember = "AddCoCnId" : .DisplayMember = "AddCoNm"
                DefaultRepGridItemLookup(gluContactCompany, False)
                With .View.Columns("AddCoNm") : .Visible = True : .Caption = "Company" : .SortOrder = ColumnSortOrder.Ascending : End With
                .View.OptionsView.ShowAutoFilterRow = True
                .NullText = ""
            End With
        Else
            dtAddCoCnInfo.Clear()
            FillDatatable(dtAddCoCnInfo, taAddCoCnInfo, False)
        End If
    End Sub
    Public Sub SetupWorkOrderStatus()
        If dtWorkOrderStatus.Columns.Count = 0 Then
            ' Rows arrive ordered by CorStSeq, so the drop-down lists work order statuses in that
            ' sequence rather than alphabetically.
            LoadData(DS_CompanyData, dtWorkOrderStatus, taWorkOrderStatus, "SELECT * FROM corst ORDER BY CorStSeq", "corst", True)
            DefALVARIAValues(dtWorkOrderStatus)
            With rilCorSt
                .DataSource = dtWorkOrderStatus
                DefaultRepositoryItemLookup(rilCorSt)
                .ValueMember = "CorStId"
                .DisplayMember = "CorStDe"

                With .Columns("CorStDe")
                    .Visible = True
                    .Caption = "WO Status"
                End With
            End With
        Else
            dtWorkOrderStatus.Clear()
            FillDatatable(dtWorkOrderStatus, taWorkOrderStatus, False)
        End If
    End Sub
    ''' <summary>
    ''' Scans the loaded statuses for the first whose CorStDe equals "Paid" in any letter case, and
    ''' returns its CorStId. It returns -1 when none matches, which is also the result before
    ''' SetupWorkOrderStatus has loaded the table. Rows ("Open", 1) and ("PAID", 4) give 4. There is
    ''' no trimming, so " Paid" with a leading space does not match.
    ''' </summary>
    Public Function GetPaidStatusId() As Integer
        For Each r As DataRow In dtWorkOrderStatus.Rows
            If String.Compare(r("CorStDe").ToString(), "Paid", StringComparison.OrdinalIgnoreCase) = 0 Then
                Return CInt(r("CorStId"))
            End If
        Next
        Return -1
    End Function
    Public Sub UpdateUm()
        UpdateDatatable(dtUm, taUm, "")
    End Sub

    Public Sub SetupDropDownUM()
        ' Display and value are both UmId, so the stored value is the unit text itself. The
        ' unit-type lookup is set up only inside this first-load branch, and with no else branch,
        ' later calls change nothing.
        If dtUm.Columns.Count = 0 Then
            LoadData(DS_CompanyData, dtUm, taUm, "SELECT * FROM umid ", "umid", True)
            DefALVARIAValues(dtUm)

            With rilUm
                .DataSource = dtUm
                DefaultRepositoryItemLookup(rilUm)
                .DisplayMember = "UmId" : .ValueMember = "UmId"
                With .Columns("UmId") : .Caption = "UM" : .Visible = True : End With
            End With
            SetupEntity(33, dtUmType, taUmType, rilUmType, "")

        End If
    End Sub
    Public Sub SetupDropDownAssets()
        If DT_Assets.Columns.Count = 0 Then
            ' AssetMaIdDe joins id and description, so 12 and "Loader" give "12 Loader". The
            ' editor, however, stores AssetMaId and shows only AssetMaDesc.
            LoadData(DS_CompanyData, DT_Assets, TA_Assets, "SELECT AssetMaId, AssetMaDesc, Concat(AssetMaId,' ',AssetMaDesc) AS AssetMaIdDesc,AssetMaTypeId, AssetMaOrg FROM asset_ma", "asset_ma", True)
            With rilAssets
                .DataSource = DT_Assets
                .ValueMember = "AssetMaId"
                .DisplayMember = "AssetMaDesc"
                DefaultRepGridItemLookup(rilAssets, False)
                With .View.Columns("AssetMaDesc") : .Visible = True : .Caption = "Asset Descrption" : .MinWidth = 400 : End With
                .View.OptionsView.ShowAutoFilterRow = True
                .NullText = ""
            End With
        End If
    End Sub
    Public Sub SetupDropDownAddUsers()
        If dtAddUsers.Columns.Count = 0 Then
            ' The inner join keeps only contacts that have a usersettings row, so the list holds
            ' application users rather than all contacts. AddCnInAct is fetched, but no filter on
            ' it is set for this editor.
            LoadData(DS_CompanyData, dtAddUsers, taAddUsers, "SELECT AddCnFnLn,AddCoCnId,AddCnInAct FROM usersettings u JOIN vwaddcocninfo c " _
             & " ON u.ContactId = c.AddCoCnId", "addusers", True)
            Dim col1 As DataColumn = dtAddUsers.Columns("AddCoCnId")
            ' Setting the key throws if a contact has two usersettings rows, because the join
            ' would then return the same AddCoCnId twice.
            dtAddUsers.PrimaryKey = {col1}
            With rilAddUsers
                .DataSource = dtAddUsers
                DefaultRepGridItemLookup(rilAddUsers, False)
                .ValueMember = "AddCoCnId"
                .DisplayMember = "AddCnFnLn"
                With .View
                    .OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
                    With .Columns("AddCnFnLn")
                        .Visible = True
                        .Caption = "Users"
                    End With
                End With
            End With
        Else
            dtAddUsers.Clear()
            FillDatatable(dtAddUsers, taAddUsers, False)
        End If
    End Sub
    Public Sub SetupDropDownEmployee()
        ' This method has no guard and runs whole on each call, rebuilding both filters from
        ' current values. dtAddCoCnInfo must already have its columns, because the View column
        ' lookups below read AddCnFnLn and AddFnLnCo.
        With rilEmployees
            .DataSource = dtAddCoCnInfo
            DefaultRepGridItemLookup(rilEmployees, False)
            .ValueMember = "AddCoCnId"
            .DisplayMember = "AddCnFnLn"
            With .View
                .OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
                With .Columns("AddCnFnLn")
                    .Visible = True
                    .Caption = "Employees"
                    .SortOrder = ColumnSortOrder.Ascending
                End With
            End With
            rilEmployees.AllowNullInput = DefaultBoolean.True
            ' curCompany is copied into the filter text now. For company 7 the filter reads
            ' [AddCnInAct]=0 AND [AddCoNu]=7, and a later change of curCompany needs this method
            ' to run again.
            rilEmployees.View.ActiveFilterString = "[AddCnInAct]=0 AND [AddCoNu]=" & curCompany
        End With

        With rilResourceTrackingLabor
            .DataSource = dtAddCoCnInfo
            DefaultRepGridItemLookup(rilResourceTrackingLabor, False)
            .ValueMember = "AddCoCnId"
            .DisplayMember = "AddFnLnCo"
            With .View
                .OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
                With .Columns("AddFnLnCo")
                    .Visible = True
                    .Caption = "Resources"
                    .SortOrder = ColumnSortOrder.Ascending
                End With
            End With
            rilResourceTrackingLabor.AllowNullInput = DefaultBoolean.True
            ' Lists active contacts from any company whose ResourceTracking flag is true, shown as
            ' name then company.
            rilResourceTrackingLabor.View.ActiveFilterString = "[AddCnInAct]=0  AND [ResourceTracking]=True"
        End With
    End Sub
    Private Sub EmpDropDownFilter()
        ' Replaces the employee filter with one that drops the company condition, leaving every
        ' active contact.
        rilEmployees.View.ActiveFilterString = "[AddCnInAct]=0"
    End Sub
    Public Sub RefreshWoInfoLayouts()
        ' Each Refresh method clears the table and refills it from the command stored on its
        ' adapter at first load. The matching Setup must have run first, since a new
        ' MySqlDataAdapter has no select command of its own.
        dtWoInfoLayouts.Clear()
        FillDatatable(dtWoInfoLayouts, taWoInfoLayouts, False)
    End Sub
    Public Sub RefreshWoLayouts()
        dtWoLayouts.Clear()
        FillDatatable(dtWoLayouts, taWoLayouts, False)
    End Sub
    Public Sub RefreshPrjInfoLayouts()
        dtPrjInfoLayouts.Clear()
        FillDatatable(dtPrjInfoLayouts, taPrjInfoLayouts, False)
    End Sub
    Public Sub RefreshPriroLioLayouts()
        dtPriroLioLayouts.Clear()
        FillDatatable(dtPriroLioLayouts, taPriroLioLayouts, False)
    End Sub
    Public Sub LoadGridLayouts()
        ' SetupGridLayouts repeats this same column-count check, so both branches lead to the same
        ' clear-and-refill on a loaded table.
        If dtGridLayoutList.Columns.Count = 0 Then
            Dim sql As String = "SELECT * FROM alvaria_grid"
            SetupGridLayouts(dtGridLayoutList, rilGridLayouts, sql, taGridLayoutList)
        Else
            dtGridLayoutList.Clear()
            FillDatatable(dtGridLayoutList, taGridLayoutList, False)
        End If
    End Sub
    Public Sub RefreshGridLayoutList()
        dtGridLayoutList.Clear()
        FillDatatable(dtGridLayoutList, taGridLayoutList, False)
    End Sub
    ''' <summary>
    ''' sql is used only on the first load. Later calls clear the table and refill it with the
    ''' command stored then, ignoring the sql passed in. Any query passed must return
    ''' alvaria_grid_Id and alvaria_grid_Desc, because the editor's value, display and visible
    ''' column use those names.
    ''' </summary>
    Public Sub SetupGridLayouts(ByRef dt As DataTable, ByRef ril As RepositoryItemLookUpEdit, sql As String, ByRef ta As MySqlDataAdapter)
        If dt.Columns.Count = 0 Then
            Using cn As MySqlConnection = New MySqlConnection(csPrirolio)
                cn.Open()
                Dim cm As New MySqlCommand(sql, cn)
                LoadDataTableCmd(ta, cm, dt, True)
                With ril
                    .DataSource = dt
                    DefaultRepositoryItemLookup(ril)
                    .ValueMember = "alvaria_grid_Id"
                    .DisplayMember = "alvaria_grid_Desc"
                    ' The prompt "Select Layout" shows in an editor that has no layout chosen.
                    .NullValuePrompt = "Select Layout"
                    With .Columns("alvaria_grid_Desc")
                        .Caption = "Layout Name"
                        .Visible = True
                    End With
                End With
            End Using
        Else
            dt.Clear()
            FillDatatable(dt, ta, False)
        End If
    End Sub
    Public Sub UpdateGridLayoutList()
        UpdateDatatable(dtGridLayoutList, taGridLayoutList, "")
    End Sub

    Public Sub SetupCmoPayRvw()
        If DT_cmopayrvw.Columns.Count = 0 Then
            ' Loaded once, ordered by description, with no refill on later calls.
            Dim sql As String = "SELECT * FROM cmopayrvw ORDER BY CmoPayRvwDesc"
            LoadData(DS_CompanyData, DT_cmopayrvw, TA_cmopayrvw, sql, "cmopayrvw", True)
            With rilCmoPayRvw
                .DataSource = DT_cmopayrvw
                DefaultRepositoryItemLookup(rilCmoPayRvw)
                .ValueMember = "CmoPayRvwId"
                .DisplayMember = "CmoPayRvwDesc"
                With .Columns("CmoPayRvwDesc")
                    .Caption = "Review Status"
                    .Visible = True
                End With
            End With
        End If

    End Sub

    Public Sub SetupCmoPayType()
        If dt_cmopaytype.Columns.Count = 0 Then
            Dim sql As String = "SELECT * FROM cmopayty"
            LoadData(DS_CompanyData, dt_cmopaytype, ta_cmopaytype, sql, "cmopayty", True)

            With rilCmoPayType
                .DataSource = dt_cmopaytype
                DefaultRepositoryItemLookup(rilCmoPayType)
                .ValueMember = "CmoPayTyId"
                .DisplayMember = "CmoPayTyDe"
                With .Columns("CmoPayTyDe")
                    .Caption = "Type"
                    .Visible = True
                End With
            End With
        End If
        ' The pay item type lookup is set up through SetupEntity on every call, outside the guard
        ' that protects cmopayty.
        SetupEntity(24, dtPayItemType, taPayItemType, rilPayItemType, "")

    End Sub

    Public Sub SetupCmoPayStatus()
        ' Pay statuses use a grid lookup, so the visible column is reached through .View.Columns.
        ' Only the first call queries cmopayst.
        If dt_cmopaystatus.Columns.Count = 0 Then
            Dim sql As String = "SELECT * FROM cmopayst"
            LoadData(DS_CompanyData, dt_cmopaystatus, ta_cmopaystatus, sql, "cmopayst", True)
            With rilCmoPayStatus
                .DataSource = dt_cmopaystatus
                DefaultRepGridItemLookup(rilCmoPayStatus, False)
                .ValueMember = "CmoPayStId"
                .DisplayMember = "CmoPayStDesc"
                With .View.Columns("CmoPayStDesc")
                    .Caption = "Status"
                    .Visible = True
                End With

            End With
        End If

    End Sub
    Public Sub SetupRfqTypes()
        ' Two lookups are set up from one call, each SetupEntity call getting its own table,
        ' adapter and editor.
        SetupEntity(1, DT_rfqtype, TA_rfqtype, rilRfqType, "")
        SetupEntity(2, dtQteItemType, taQteItemType, rilQteItemType, "")
    End Sub

    Public Sub SetupWorkOrderTypes()
        SetupEntity(3, DT_wotype, TA_wotype, rilwoType, "")
    End Sub
    Public Sub SetupDropDownCostAccounts()
        If dtRilCostAccounts.Columns.Count = 0 Then
            ' Only cost accounts with PrjMaId = 0 are loaded, registered under the table name
            ' cmocosaccprj. The editor shows the code in the cell and both code and description in
            ' the popup.
            Dim sql As String = "SELECT * FROM cmocosacc WHERE PrjMaId=0"
            LoadData(DS_CompanyData, dtRilCostAccounts, taRilCostAccounts, sql, "cmocosaccprj", True)
            With rilCostAccounts
                .DataSource = dtRilCostAccounts
                .DisplayMember = "CmoCosAccCode"
                .ValueMember = "CmoCosAccId"
                DefaultRepGridItemLookup(rilCostAccounts, False)
                With .View
                    With .Columns("CmoCosAccCode") : .Caption = "Account Code" : .Width = 150 : .Visible = True : End With
                    With .Columns("CmoCosAccDesc") : .Caption = "Description" : .Width = 300 : .Visible = True : End With
                End With
            End With
        End If
    End Sub
    ''' <summary>
    ''' For prj 120 with no phase, the query selects pay items WHERE PrjMaId=120. With phaseId 7 it
    ''' selects WHERE CmoPaySuId=7 and ignores prj. The table is cleared first so rows from the
    ''' previous project do not remain.
    ''' </summary>
    Public Sub PayItemDropData(prj As Integer, Optional ByVal phaseId As Integer = 0)
        DT_PrjPayItems.Clear()
        Dim sql As String
        If phaseId = 0 Then
            sql = "SELECT cmopayma.CmoPayId,cmopayma.CmoPayCl,cmopayma.CmoPayDe,cmopayma.CmoPayQt,cmopayma.CmoPayUm FROM cmopayma WHERE cmopayma.PrjMaId=" & prj
        Else
            sql = "SELECT cmopayma.CmoPayId,cmopayma.CmoPayCl,cmopayma.CmoPayDe,cmopayma.CmoPayQt,cmopayma.CmoPayUm FROM cmopayma WHERE cmopayma.CmoPaySuId=" & phaseId
        End If
        ' A new command and connection replace the select command on each call, so the adapter
        ' always runs the query built from the latest prj or phaseId.
        TA_PrjPayItems.SelectCommand = New MySqlCommand(sql, New MySqlConnection(csPrirolio))
        FillDatatable(DT_PrjPayItems, TA_PrjPayItems, False)
    End Sub
    Public Sub SetupPrjDropDown()
        If dtPrj.Columns.Count = 0 Then
            ' PrjMaId 42 with PrjMaDe "Main St" gives PrjMaIdDe "42 Main St". The inner join drops
            ' any project whose PrjStPhId has no matching prjstph row.
            Dim sql As String = "SELECT PrjMaId, PrjMaDe, CONCAT(PrjMaId, ' ' , PrjMaDe) AS PrjMaIdDe, p.PrjStPhId,ph.PrjStId FROM prjma p JOIN prjstph ph ON p.PrjStPhId=ph.PrjStPhId"
            LoadData(DS_CompanyData, dtPrj, taPrj, sql, "prjma", True)
            ' dtPrjActive holds only projects with PrjStPhId = 1, and no editor is bound to it
            ' here.
            sql = "SELECT PrjMaId, PrjMaDe, CONCAT(PrjMaId, ' ' , PrjMaDe) AS PrjMaIdDe, PrjStPhId FROM prjma WHERE PrjStPhId=1"
            LoadData(DS_CompanyData, dtPrjActive, taPrjActive, sql, "prjma_active", True)
            ' rilPrj shows number and description in the cell, while rilPrjDesc shows only the
            ' description. Both store PrjMaId from the same table.
            With rilPrj
                .DataSource = dtPrj
                .ValueMember = "PrjMaId"
                .DisplayMember = "PrjMaIdDe"
                DefaultRepGridItemLookup(rilPrj, False)
                With .View
                    With .Columns("PrjMaId") : .Caption = "Prj No." : .Width = 100 : .Visible = True : End With
                    With .Columns("PrjMaDe") : .Caption = "Description" : .Width = 300 : .Visible = True : End With
                End With
            End With
            With rilPrjDesc
                .DataSource = dtPrj
                .ValueMember = "PrjMaId"
                .DisplayMember = "PrjMaDe"
                DefaultRepGridItemLookup(rilPrjDesc, False)
                With .View
                    With .Columns("PrjMaId") : .Caption = "Prj No." : .Width = 100 : .Visible = True : End With
                    With .Columns("PrjMaDe") : .Caption = "Description" : .Width = 300 : .Visible = True : End With
                End With
            End With
        End If
    End Sub

    Public Sub SetupDropDownResType()
        If DT_ResType.Columns.Count = 0 Then
            ' Resource types arrive ordered by description and load only once. The editor stores
            ' CmoResTyId and shows the type name left-aligned.
            LoadData(DS_CompanyData, DT_ResType, TA_ResType, "SELECT * FROM cmoresty ORDER BY CmoResTyDe", "cmoresty", True)
            With rilResType
                .DataSource = DT_ResType
                .DisplayMember = "CmoResTyDe"
                .ValueMember = "CmoResTyId"
                DefaultRepositoryItemLookup(rilResType)
                With .Columns("CmoResTyDe")
                    .Caption = "Type"
                    .Width = 400
                    .Alignment = HorzAlignment.Near
                    .Visible = True
                End With
            End With
        End If
    End Sub

End Module
