' Keeps one project's or one change order's cost model in memory and in step with the MySQL tables
' behind it. The constructor loads the project row, the RFQ and quote tables, pay items, cost
' items, resources, takeoff items, phases, fuel rates and cost accounts into DS_Prj, and joins
' them with named DataRelations that later code walks by name. Edits go back through the Update*
' wrappers; when a save fails they reload the tables and recalculate. CalcPrjMaster runs the
' server-side calculation, refills the tables and logs the change in total cost. The RFQ methods
' create a request, let the user pick trades and vendor contacts, and then build or refresh quote
' lines for each contact from pay items, cost items or resource totals.
Imports System.Data.SqlClient
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex
Public Class ClsPrjCmo
    ''' <summary>
    ''' Shared DataSet that holds every table this class loads, so the named relations built in
    ''' LoadPrjQteTables and SetupCostModelRelations can link them.
    ''' </summary>
    Public DS_Prj As New DataSet
    ''' <summary>
    ''' The single prjma row for curProject. It is found again whenever the project table is
    ''' refilled after a failed save, and the soft-cost object is pointed at the new row.
    ''' </summary>
    Public DR_PrjInfo As DataRow
    ''' <summary>
    ''' Hours per shift used to turn hours into days when pay items are copied, and passed to
    ''' DefaultCmoValues. SyncCostItem uses its own local value of 8 instead.
    ''' </summary>
    Public ShiftHours As Integer = 8
    Public phaseAssignId As Integer 'Used to focus to input data 

    Public TA_prjma As New MySqlDataAdapter
    Public DT_prjma As New DataTable
    Public clsProjectSoftCost As clsProjectSoftCost
    Public clsWo As clsWorkOrders
    ''' <summary>
    ''' Project id (PrjMaId) that every query, column default and recalculation in this class
    ''' filters on.
    ''' </summary>
    Public curProject As Integer
    Public curPrjNuDesc As String
    ''' <summary>
    ''' Change order id (CorMaId). It stays 0 for a base project, and that is why the project
    ''' queries filter on CorMaId=0.
    ''' </summary>
    Public WoId As Integer = 0
    ''' <summary>
    ''' Chooses between the prjType.Projects and prjType.ChangeOrders paths in the constructor, the
    ''' table loading, FillProject and LoadCostModel.
    ''' </summary>
    Public costModelType As Integer
    ''' <summary>
    ''' Status written into pasted cost items. LoadCostModel sets it to 1 for projects and to 2 for
    ''' change orders.
    ''' </summary>
    Public defCmoPaySt As Integer = 1
    ''' <summary>
    ''' BeforeCalcCost and AfterCalcCost are a pair: SetBeforeCalcCost has to run before the
    ''' calculation so that SetAfterCalcCost can report the difference.
    ''' </summary>
    Public BeforeCalcCost As Decimal
    Public AfterCalcCost As Decimal
    Public prjDirectory, filePathRfq, filePathRfi, filePathSubm, filePathCmo As String
    Public filePathBluestake, filePathTasks, filePathSetup As String
    Public DT_CmoPayMa As New DataTable
    Public TA_CmoPayMa As New MySqlDataAdapter
    Public DT_CmoCosMa As New DataTable
    Public TA_CmoCosMa As New MySqlDataAdapter
    Public DT_CmoResMa As New DataTable
    Public TA_CmoResMa As New MySqlDataAdapter
    ''' <summary>
    ''' Set in SetupCostModelRelations. The relation names, not these fields, are what GetParentRow
    ''' and GetChildRows use elsewhere in the class.
    ''' </summary>
    Public REL_cmopayma_cmocosma As DataRelation
    Public REL_cmocosma_cmoresma As DataRelation
    Public DT_CmoTime As New DataTable
    Public TA_CmoTime As New MySqlDataAdapter
    ''' <summary>
    ''' Select statements for the pay, cost and resource tables. They are built in LoadPrjCostTables
    ''' and differ between projects and change orders.
    ''' </summary>
    Public sqlCmoPayMa As String
    Private sqlCmoCosMa As String
    Private sqlCmoResMa As String
    Public DT_PrjFuel As New DataTable
    Public TA_PrjFuel As New MySqlDataAdapter
    Public DR_PrjFuel As DataRow
    ''' <summary>
    ''' Parameters of the resource-totals command built in LoadPrjQteTables. RfqSyncResources
    ''' assigns their values before each refill of DT_ResTot.
    ''' </summary>
    Public parProjectId_ResTot As MySqlParameter
    Public parChangeOrderId_ResTot As MySqlParameter
    'Bid Results 
    Public DT_CmoPayMa_BidResults As New DataTable
    Public TA_CmoPayMa_BidResults As New MySqlDataAdapter
    Public dtPrjRfq As New DataTable
    Public taPrjRfq As New MySqlDataAdapter
    Public dtQuoteRequest As New DataTable
    Public taQuoteRequest As New MySqlDataAdapter
    Public dtPrjRfqCn As New DataTable
    Public taPrjRfqCn As New MySqlDataAdapter
    Public cmdPrjRfq As MySqlCommand
    Public cmdPrjRfqCn As MySqlCommand
    Public dtPrjRfqAttachments As New DataTable
    Public dtPrjRfqTrades As New DataTable
    Public dtPrjResourceQuotes As New DataTable
    Public taPrjResourceQuotes As New MySqlDataAdapter
    Public dtPrjPayCostQuotes As New DataTable
    Public taPrjPayCostQuotes As New MySqlDataAdapter
    ''' <summary>
    ''' Resource totals per (resource, phase, change order). The three-column primary key lets
    ''' RfqSyncResources look a quote line up with Rows.Find.
    ''' </summary>
    Public DT_ResTot As New DataTable
    Public TA_ResTot As New MySqlDataAdapter
    Public taPrjRfqAttachments As New MySqlDataAdapter
    Public cmdPrjRfqAttachments As MySqlCommand
    Public taPrjRfqTrades As New MySqlDataAdapter
    Public cmdPrjRfqTrades As MySqlCommand
    Public TA_cmoreslib As New MySqlDataAdapter
    Public DR_rfqma_rfqmacn As DataRelation
    Public DR_rfqma_rfqtdesel As DataRelation
    Public DR_rfqma_rfqmaatt As DataRelation
    Public DR_rfqmacn_qtema As DataRelation
    Public rilPrjRfq As New RepositoryItemLookUpEdit
    ''' <summary>
    ''' Set to True once LoadPrjQteTables has loaded the RFQ and quote tables and applied their
    ''' column defaults.
    ''' </summary>
    Public qteTableLoaded As Boolean = False
    Public dtCmoCosAcc As New DataTable
    Public taCmoCosAcc As New MySqlDataAdapter
    Public rilCmoCosAcc As New RepositoryItemGridLookUpEdit
    ''' <summary>
    ''' Markup stored as a fraction, for example 0.15 for a target of 15. LoadCostModel sets it and
    ''' CalcPayItemBalances uses it.
    ''' </summary>
    Public targetMarkup As Decimal = 0
    Public dtPhase As New DataTable
    Public taPhase As New MySqlDataAdapter
    Public rilPhase As New RepositoryItemLookUpEdit
    Public dtPrjQuantity As New DataTable
    Public taPrjQuantity As New MySqlDataAdapter
    Public rilPrjQuantity As New RepositoryItemGridLookUpEdit
    Public dt_CmoPayTakIt As New DataTable
    Public ta_CmoPayTakIt As New MySqlDataAdapter
    Public filePathChangeOrder As String
    Public PayItemType As Integer
    Public dtDocMaPay As New DataTable
    Public taDocMaPay As New MySqlDataAdapter

    ''' <summary>
    ''' Builds the full cost model for one project or change order. Setup dropdowns load first, then
    ''' the project row. If that row is missing the constructor returns with only the setup data
    ''' loaded. Otherwise it loads quote tables, then cost tables (whose relations point into the
    ''' quote tables), then the markup, phases, quantities and the soft-cost helper, which gets back
    ''' a reference to this instance.
    ''' </summary>
    Public Sub New(prjNu As Integer, newCostModelType As Integer, newWoId As Integer)
        If prjNu = defTemplate Then
        Else
        End If

        LoadSetupData()

        curProject = prjNu
        ' Label used as the title of the wait form and in exception reports, for example "1024 "
        ' followed by the project description.
        curPrjNuDesc = prjNu & " " & GetPrjDesc(prjNu, False)
        costModelType = newCostModelType
        WoId = newWoId
        devart_mysql.LoadData(DS_Prj, DT_prjma, TA_prjma, "Select * FROM prjma WHERE PrjMaId=" & prjNu, "prjma", True)

        ' Rows.Find needs a primary key on DT_prjma. The key is expected from the LoadData call
        ' above, because nothing in this class sets one.
        DR_PrjInfo = DT_prjma.Rows.Find(prjNu)
        If DR_PrjInfo Is Nothing Then
            Exit Sub
        End If
        ' The folder paths are built from DR_PrjInfo, so this has to follow the successful Find.
        SetupPrjFolders()
        Select Case costModelType
            Case prjType.Projects
            Case prjType.ChangeOrders
                WoId = newWoId
                ' For change orders the work-order object is created here, before LoadCostModel
                ' reads its PrjMaTarget and before FillProject refills its table.
                clsWo = New clsWorkOrders(WoId)
                filePathChangeOrder = prjDirectory & defFolderChangeOrder & "\"
        End Select

        ' Quote tables come first because SetupCostModelRelations, called from LoadPrjCostTables,
        ' adds relations into dtPrjPayCostQuotes.
        LoadPrjQteTables(WoId)
        LoadPrjCostTables(prjNu)

        LoadCostModel()
        LoadPrjPhases()
        LoadPrjQuantity(curProject, dtPrjQuantity, taPrjQuantity)
        ' Created last. FillCostModelTables refills its tables, so a full recalculation only works
        ' once this object exists.
        clsProjectSoftCost = New clsProjectSoftCost(curProject, WoId)
        clsProjectSoftCost.drProject = DR_PrjInfo
        clsProjectSoftCost.clsCostModel = Me
    End Sub

    ''' <summary>
    ''' Loads the project's phases, gives new phase rows their defaults (including 10 as the sort
    ''' value and 1 as the quantity), adds a display column, and binds the phase lookup editor used
    ''' by the grids.
    ''' </summary>
    Private Sub LoadPrjPhases()
        devart_mysql.LoadData(DS_Prj, dtPhase, taPhase, "SELECT * FROM prjph WHERE PrjMaId =" & curProject, "prjph", True)

        With dtPhase


            .Columns("PrjMaId").DefaultValue = curProject
            .Columns("AlvariaCrBy").DefaultValue = curUser
            .Columns("AlvariaMoBy").DefaultValue = curUser
            .Columns("PrjPhIncTot").DefaultValue = True
            .Columns("PrjPhSort").DefaultValue = 10
            .Columns("PrjPhQty").DefaultValue = 1
            .Columns("PrjPhQtyUm").DefaultValue = userDefUM
            .Columns("PrjPhCostLab").DefaultValue = 0
            .Columns("PrjPhCostLabHr").DefaultValue = 0
            .Columns("PrjPhCostMat").DefaultValue = 0
            .Columns("PrjPhCostEqp").DefaultValue = 0
            .Columns("PrjPhCostSub").DefaultValue = 0
            .Columns("PrjPhCostOth").DefaultValue = 0
            .Columns("PrjPhCostTotal").DefaultValue = 0
            .Columns("PrjPhPriceTotal").DefaultValue = 0

            ' Computed column for the lookup display. Sort 10 with description "Excavation" shows
            ' as "10-Excavation".
            .Columns.Add("PrjPhCodeDesc", GetType(String), "PrjPhSort + '-' + PrjPhDe")
        End With

        DefALVARIAValues(dtPhase)


        ' The project id default is set again after DefALVARIAValues so it is the last default
        ' applied.
        With dtPhase
            .Columns("PrjMaId").DefaultValue = curProject
        End With
        ' The lookup stores PrjPhId and shows the combined sort-and-description text. Its
        ' description column is sorted ascending.
        With rilPhase
            .DataSource = dtPhase
            .DisplayMember = "PrjPhCodeDesc"
            .ValueMember = "PrjPhId"

            DefaultRepositoryItemLookup(rilPhase)

            .NullText = ""
            With .Columns("PrjPhDe")
                .Caption = "Phase Description"
                .Width = 400
                .Visible = True
                .SortOrder = ColumnSortOrder.Ascending
            End With
        End With

    End Sub

    ''' <summary>
    ''' Prepares the shared DropDowns tables (resource library, pay review, type and status, cost
    ''' accounts, trades, RFQ types and contact status) that the constructor needs before any
    ''' project data loads.
    ''' </summary>
    Private Sub LoadSetupData()
        DropDowns.SetupResourceLibrary()

        DropDowns.SetupCmoPayRvw()
        DropDowns.SetupCmoPayType()
        DropDowns.SetupCmoPayStatus()
        DropDowns.SetupDropDownCostAccounts()
        DropDowns.SetupCostAccLib()
        SetupDropDownTrades()
        DropDowns.SetupRfqTypes()
        SetupEntity(12, DropDowns.dtRfqCnStatus, DropDowns.taRfqCnStatus, DropDowns.rilRfqStatus, "")
    End Sub


    ''' <summary>
    ''' Refreshes the quote lines of every RFQ in dtPrjRfq, with a wait form shown for the whole
    ''' pass. A null entity is set to 3 in memory only; this method does not save that change.
    ''' </summary>
    Public Sub RfqSync()
        StartWaitForm("Prirolio", "Loading...")

        For Each rfqRow In dtPrjRfq.Rows
            If IsDBNull(rfqRow("RfqEntityId")) Then
                rfqRow("RfqEntityId") = 3 'default for existing rfqs
            End If

            ' Entity 3 goes to the resource path. Every other value, including 1 and 2, goes to
            ' the pay and cost item path.
            Select Case rfqRow("RfqEntityId")
                Case 3
                    RfqSyncResources(rfqRow)
                Case Else
                    RfqSyncPayCostItems(rfqRow)
            End Select
        Next


        StopWaitForm()
    End Sub

    ''' <summary>
    ''' For each trade selected on the RFQ, this first deletes pay or cost quote lines whose source
    ''' item is gone and saves. Then it creates or updates one quote line for each contact and each
    ''' pay or cost item of that trade. A line is matched on source id, trade, entity (1 pay, 2
    ''' cost) and contact.
    ''' </summary>
    Public Sub RfqSyncPayCostItems(drRfqMa As DataRow)
        'Pay items and cost items

        FillPayCostQuotes()

        For Each drRfqTdeSel As DataRow In drRfqMa.GetChildRows("rfqma_rfqtdesel")

            Dim rfqTdeId As Integer = drRfqTdeSel("tdeid")
            ' Quote lines, pay items and cost items are all narrowed to the one trade handled in
            ' this pass.
            Dim drQtePayCosRows() As DataRow = dtPrjPayCostQuotes.Select("QteTdeId=" & rfqTdeId)
            Dim drPayRows() As DataRow = DT_CmoPayMa.Select("TdeId=" & rfqTdeId)
            Dim drCosRows() As DataRow = DT_CmoCosMa.Select("TdeId=" & rfqTdeId)

            For Each dr_qtemapay In drQtePayCosRows
                ' QteItemType 1 means CmoResLiId holds a pay item id and 2 means it holds a cost
                ' item id. That is why each case looks in a different table.
                Select Case dr_qtemapay("QteItemType")
                    Case 1
                        Dim CmoResLiId As Integer = dr_qtemapay("CmoResLiId")
                        Dim drCmoPayRows() As DataRow = DT_CmoPayMa.Select("CmoPayId=" & CmoResLiId)
                        If drCmoPayRows.Count = 0 Then
                            ' Deletes through Rows.Find on QteMaId, which relies on the primary
                            ' key of the quote table.
                            dtPrjPayCostQuotes.Rows.Find(dr_qtemapay("QteMaId")).Delete()
                        Else
                        End If
                    Case 2
                        Dim CmoResLiId As Integer = dr_qtemapay("CmoResLiId")
                        Dim drCmoCostRows() As DataRow = DT_CmoCosMa.Select("CmoCosMaId=" & CmoResLiId)
                        If drCmoCostRows.Count = 0 Then
                            dtPrjPayCostQuotes.Rows.Find(dr_qtemapay("QteMaId")).Delete()
                        Else
                        End If
                End Select
            Next

            ' The deletions are saved before any new lines are created, so later GetMaxValue calls
            ' run against the trimmed table.
            UpdatePayCostQuotes()

            For Each drRfqMaCn As DataRow In drRfqMa.GetChildRows("rfqma_rfqmacn") 'Cursor: Contact
                Dim rfqCnId As Integer = drRfqMaCn("RfqMaCnId")

                For Each drCmoPayRow As DataRow In drPayRows
                    Dim cmoPayId As Integer = drCmoPayRow("CmoPayId")
                    Dim drQtemaPay() As DataRow = dtPrjPayCostQuotes.Select("CmoResLiId=" & cmoPayId & " AND QteTdeId=" & rfqTdeId _
                                                                                & " AND CmoEntity=" & 1 & " AND RfqCnId=" & rfqCnId)

                    ' No existing line for this pay item and contact creates one. Otherwise only
                    ' the first match is refreshed, and any further duplicates are left as they
                    ' are.
                    If drQtemaPay.Count = 0 Then
                        CreatePayQteItem(drRfqMaCn, drCmoPayRow, drRfqTdeSel)
                    Else
                        UpdatePayQteItem(drRfqMaCn, drCmoPayRow, drQtemaPay(0))
                    End If

                Next

                For Each drCmoCostRow As DataRow In drCosRows
                    Dim cmoCosMaId As Integer = drCmoCostRow("CmoCosMaId")
                    Dim drQtemaCos() As DataRow = dtPrjPayCostQuotes.Select("CmoResLiId=" & cmoCosMaId & " AND QteTdeId=" & rfqTdeId _
                                                                                & " AND CmoEntity=" & 2 & " AND RfqCnId=" & rfqCnId)

                    If drQtemaCos.Count = 0 Then
                        CreateCosQteItem(drRfqMaCn, drCmoCostRow, drRfqTdeSel)
                    Else
                        UpdateCosQteItem(drRfqMaCn, drCmoCostRow, drQtemaCos(0))
                    End If
                Next


            Next
        Next
    End Sub

    ''' <summary>
    ''' Adds one pay-item quote line for a contact and trade. It copies the description, unit,
    ''' quantity and trade from the pay item, marks the entity and item type as 1, and saves at
    ''' once. Nullable pay item fields are copied only when set, so the column defaults stay in
    ''' place.
    ''' </summary>
    Public Sub CreatePayQteItem(dr_RfqMaCn As DataRow, dr_CmoPayItem As DataRow, drRfqTdeSel As DataRow)
        Dim dr_qtemapay As DataRow
        dr_qtemapay = dtPrjPayCostQuotes.NewRow()

        dr_qtemapay("CmoResLiId") = dr_CmoPayItem("CmoPayId")

        dr_qtemapay("RfqCnId") = dr_RfqMaCn("RfqMaCnId")

        If IsDBNull(dr_CmoPayItem("CmoPayCl")) Then
        Else
            dr_qtemapay("CmoPayCl") = dr_CmoPayItem("CmoPayCl")
        End If
        If IsDBNull(dr_CmoPayItem("CmoPayLibId")) Then
        Else
            dr_qtemapay("CmoPayLibId") = dr_CmoPayItem("CmoPayLibId")
        End If
        If IsDBNull(dr_CmoPayItem("CmoPayNo")) Then
        Else
            dr_qtemapay("CmoPayNo") = dr_CmoPayItem("CmoPayNo")
        End If
        dr_qtemapay("AddCoCnId") = dr_RfqMaCn("AddCoCnId")
        dr_qtemapay("CmoResLiDe") = dr_CmoPayItem("CmoPayDe")
        dr_qtemapay("CmoResLiUm") = dr_CmoPayItem("CmoPayUm")
        dr_qtemapay("QteTdeId") = dr_CmoPayItem("TdeId")
        dr_qtemapay("QteMaQty") = dr_CmoPayItem("CmoPayQt")
        dr_qtemapay("CmoEntity") = "1"
        dr_qtemapay("QteItemType") = "1"
        dr_qtemapay("RfqMaId") = dr_RfqMaCn("RfqMaId")
        dr_qtemapay("RfqTdeSelId") = drRfqTdeSel("rfqtdeselid")

        ALVARIAValues(dr_qtemapay, True)
        ' The id is taken after the audit values and just before the add. Because each line is
        ' saved right away, the next call to GetMaxValue sees this row.
        dr_qtemapay("QteMaId") = GetMaxValue("qtema_pay", "QteMaId", 10000)
        dtPrjPayCostQuotes.Rows.Add(dr_qtemapay)
        UpdatePayCostQuotes()

    End Sub

    ''' <summary>
    ''' Adds one cost-item quote line. Class and pay number come from the parent pay item through
    ''' the cmopayma_cmocosma relation, and the library id goes into CmoResLiCode. Quantity and unit
    ''' are the cost item's first quantity. Entity and item type are 2, and the line is saved at
    ''' once.
    ''' </summary>
    Public Sub CreateCosQteItem(dr_RfqMaCn As DataRow, dr_CmoCosItem As DataRow, drRfqTdeSel As DataRow)
        Dim drCostItem As DataRow
        drCostItem = dtPrjPayCostQuotes.NewRow()

        drCostItem("CmoResLiId") = dr_CmoCosItem("CmoCosMaId")

        drCostItem("RfqCnId") = dr_RfqMaCn("RfqMaCnId")
        ' Needs the cost item to have a parent pay row in DT_CmoPayMa. The relation is the only
        ' link used to reach the pay item's class and number.
        Dim dr_CmoPayItem As DataRow = dr_CmoCosItem.GetParentRow("cmopayma_cmocosma")
        If IsDBNull(dr_CmoPayItem("CmoPayCl")) Then
        Else
            drCostItem("CmoPayCl") = dr_CmoPayItem("CmoPayCl")
        End If
        If IsDBNull(dr_CmoPayItem("CmoPayNo")) Then
        Else
            drCostItem("CmoPayNo") = dr_CmoPayItem("CmoPayNo")
        End If
        If IsDBNull(dr_CmoCosItem("CmoCosLibId")) Then
        Else
            drCostItem("CmoResLiCode") = dr_CmoCosItem("CmoCosLibId")
        End If
        drCostItem("QteTdeId") = dr_CmoCosItem("TdeId")


        drCostItem("AddCoCnId") = dr_RfqMaCn("AddCoCnId")
        drCostItem("CmoResLiDe") = dr_CmoCosItem("CmoCosMaDe")
        drCostItem("CmoResLiUm") = dr_CmoCosItem("CmoCosMaQ1Um")
        drCostItem("QteMaQty") = dr_CmoCosItem("CmoCosMaQ1")
        drCostItem("CmoEntity") = "2"
        drCostItem("QteItemType") = "2"
        drCostItem("RfqMaId") = dr_RfqMaCn("RfqMaId")
        drCostItem("RfqTdeSelId") = drRfqTdeSel("rfqtdeselid")

        ALVARIAValues(drCostItem, True)

        drCostItem("QteMaId") = GetMaxValue("qtema_pay", "QteMaId", 10000)
        dtPrjPayCostQuotes.Rows.Add(drCostItem)
        UpdatePayCostQuotes()

    End Sub


    ''' <summary>
    ''' Shows the contact picker over a copy of the shared contact table, so the Selected flags set
    ''' in the dialog stay out of DropDowns. On Cancel nothing is added. Every checked contact
    ''' becomes a new rfqmacn row with status 75 under this RFQ, saved one row at a time.
    ''' </summary>
    Public Sub SelectRfqVendors(dr_RfqMa As DataRow)
        Dim RfqMaId As Integer = dr_RfqMa("RfqMaId")
        Dim diaSelectContacts As diaSelectContacts
        diaSelectContacts = New diaSelectContacts
        diaSelectContacts.dtSelectContacts = DropDowns.dtAddCoCnInfo.Copy
        diaSelectContacts.taSelectContacts = DropDowns.taAddCoCnInfo
        diaSelectContacts.ShowDialog()

        If diaSelectContacts.DialogResult = Windows.Forms.DialogResult.Cancel Then
            diaSelectContacts.Dispose()
            Exit Sub
        End If

        For Each dr In diaSelectContacts.dtSelectContacts.Rows
            If dr("Selected") = True Then
                Dim AddCoCnId As Integer = dr("AddCoCnId")

                Dim drRfqMaCn As DataRow = dtPrjRfqCn.NewRow
                drRfqMaCn("AddCoCnId") = AddCoCnId
                drRfqMaCn("RfqMaId") = RfqMaId
                ' Each id comes from GetMaxValue with 10000 as its third argument. The row before
                ' it has already been saved by UpdateRfqCn, so it is counted.
                drRfqMaCn("RfqMaCnId") = GetMaxValue("rfqmacn", "RfqMaCnId", 10000)
                drRfqMaCn("RfqMaCnStatus") = 75
                ALVARIAValues(drRfqMaCn, True)
                dtPrjRfqCn.Rows.Add(drRfqMaCn)
                UpdateRfqCn()
            End If
        Next

        diaSelectContacts.Dispose()
    End Sub

    ''' <summary>
    ''' Lets the user add trades to an RFQ. Trades used by this project or change order are loaded
    ''' from one of two views, trades already on the RFQ are taken out, and each trade picked in the
    ''' dialog becomes a saved rfqtdesel row. diaResult is set only on Cancel and otherwise keeps
    ''' the caller's value.
    ''' </summary>
    Public Sub SelectTrades(drRfqMa As DataRow, ByRef diaResult As DialogResult, Optional ByRef RfqName As String = "")
        Dim PrjMaId As Integer = curProject
        Dim CorMaId As Integer = WoId
        Dim RfqMaId As Integer = drRfqMa("RfqMaId")

        Dim ds As New DataSet
        Dim dt As New DataTable
        Dim ta As New MySqlDataAdapter

        Dim sql As String = ""

        'Cost Totals
        Select Case drRfqMa("RfqEntityId")
            ' Entities 1 and 2 read the same pay/cost utilisation view, and entity 3 reads the
            ' resource view. Any other entity leaves sql empty.
            Case 1 '"Pay Items"
                sql = "SELECT * FROM vwtradeutilizedpaycos WHERE PrjMaId=" & PrjMaId & " AND CorMaId=" & CorMaId
            Case 2 '"Cost Items"
                sql = "SELECT * FROM vwtradeutilizedpaycos WHERE PrjMaId=" & PrjMaId & " AND CorMaId=" & CorMaId
            Case 3 '"Resources"
                sql = "SELECT * FROM vwtradeutilizedres WHERE PrjMaId=" & PrjMaId & " AND CorMaId=" & CorMaId
        End Select

        devart_mysql.LoadData(ds, dt, ta, sql, "tdeutilized", True)

        Dim tdeKey(0) As DataColumn
        tdeKey(0) = dt.Columns("TdeId")

        ' TdeId is made the key so trades already on the RFQ can be found and removed from this
        ' local list with Rows.Find.
        dt.PrimaryKey = tdeKey
        Dim diaPrjQteTdeSel As New diaPrjQteTdeSel
        Dim RfqDe As String = ""
        If IsDBNull(drRfqMa("RfqMaDe")) Then
        Else
            RfqDe = drRfqMa("RfqMaDe")
        End If
        diaPrjQteTdeSel.Text = PrjMaId & " Trade Selection - " & RfqDe

        For Each drRfqTdeSel As DataRow In drRfqMa.GetChildRows("rfqma_rfqtdesel")

            If IsNothing(dt.Rows.Find(drRfqTdeSel("tdeid"))) Then
            Else
                ' This only deletes the row from the local table fed to the dialog. The trade
                ' still exists in the database, and the user simply cannot pick it twice.
                dt.Rows.Find(drRfqTdeSel("tdeid")).Delete()
            End If
        Next

        diaPrjQteTdeSel.grcTradeSelection.DataSource = dt
        diaPrjQteTdeSel.dgvTradeSelection.ExpandAllGroups()
        diaPrjQteTdeSel.ShowDialog()


        If diaPrjQteTdeSel.DialogResult = Windows.Forms.DialogResult.Cancel Then
            diaResult = Windows.Forms.DialogResult.Cancel
            Exit Sub
        End If

        Dim NumberSelected As Integer = 0
        Dim sb As New System.Text.StringBuilder
        Dim RowsCount As Integer = diaPrjQteTdeSel.dgvTradeSelection.GetSelectedRows().Count
        Dim selectedRows As ArrayList = New ArrayList()
        ' Negative handles belong to group rows, which have no data row. Only handles of zero or
        ' more are turned into DataRows.
        Dim selectedRowHandles As Integer() = diaPrjQteTdeSel.dgvTradeSelection.GetSelectedRows
        For i As Integer = 0 To selectedRowHandles.Length - 1
            If selectedRowHandles(i) >= 0 Then
                Dim row As DataRow = diaPrjQteTdeSel.dgvTradeSelection.GetDataRow(selectedRowHandles(i))
                selectedRows.Add(row)
            End If
        Next

        Try
            diaPrjQteTdeSel.dgvTradeSelection.BeginUpdate()
            For i As Integer = 0 To selectedRows.Count - 1

                Dim drSelTrades As DataRow = selectedRows(i)
                Dim selTdeId As Integer = drSelTrades(diaPrjQteTdeSel.tlcTradeId.FieldName)

                Dim dr_newQteTde As DataRow = dtPrjRfqTrades.NewRow
                dr_newQteTde("rfqtdeselid") = GetMaxValue("rfqtdesel", "rfqtdeselid", 10000)
                dr_newQteTde("rfqmaid") = RfqMaId
                dr_newQteTde("tdeid") = selTdeId
                dr_newQteTde("PrjMaId") = PrjMaId
                ALVARIAValues(dr_newQteTde, True)
                dtPrjRfqTrades.Rows.Add(dr_newQteTde)
                UpdateRfqTrades()
                ' With exactly one selected handle, the RFQ takes that trade's description as its
                ' name. With more, the user types a name.
                If RowsCount = 1 Then
                    Dim TeName As String = drSelTrades(diaPrjQteTdeSel.colTdeDesc.FieldName)
                    sb.Append(TeName)
                End If

            Next
        Finally
            diaPrjQteTdeSel.dgvTradeSelection.EndUpdate()
        End Try

        If RowsCount = 1 Then
            RfqName = sb.ToString
        Else
            RfqName = DevExpress.XtraEditors.XtraInputBox.Show("New RFQ for:", "New RFQ", "New RFQ Description")
        End If

    End Sub

    ''' <summary>
    ''' Refreshes an existing pay quote line from its pay item: id, contact, library id, class,
    ''' number, description, unit and quantity. Quoted price fields are not touched, and the row is
    ''' saved at once.
    ''' </summary>
    Public Sub UpdatePayQteItem(dr_RfqMaCn As DataRow, dr_CmoPayItem As DataRow, ByRef dr_qtema As DataRow)
        Dim dr_qtemapay As DataRow
        dr_qtemapay = dr_qtema

        dr_qtemapay("CmoResLiId") = dr_CmoPayItem("CmoPayId")
        dr_qtemapay("RfqCnId") = dr_RfqMaCn("RfqMaCnId")

        If IsDBNull(dr_CmoPayItem("CmoPayLibId")) Then
        Else
            dr_qtemapay("CmoPayLibId") = dr_CmoPayItem("CmoPayLibId")
        End If
        If IsDBNull(dr_CmoPayItem("CmoPayCl")) Then
        Else
            dr_qtemapay("CmoPayCl") = dr_CmoPayItem("CmoPayCl")
        End If
        If IsDBNull(dr_CmoPayItem("CmoPayNo")) Then
        Else
            dr_qtemapay("CmoPayNo") = dr_CmoPayItem("CmoPayNo")
        End If
        dr_qtemapay("CmoResLiDe") = dr_CmoPayItem("CmoPayDe")
        dr_qtemapay("CmoResLiUm") = dr_CmoPayItem("CmoPayUm")
        dr_qtemapay("QteMaQty") = dr_CmoPayItem("CmoPayQt")
        dr_qtemapay("CmoEntity") = "1"
        ALVARIAValues(dr_qtemapay, True)
        UpdatePayCostQuotes()
    End Sub

    ''' <summary>
    ''' Refreshes an existing cost quote line from its cost item and that item's parent pay item, in
    ''' the same way as CreateCosQteItem, without touching quoted prices. The row is saved at once.
    ''' </summary>
    Public Sub UpdateCosQteItem(dr_RfqMaCn As DataRow, dr_CmoCosItem As DataRow, ByRef dr_qtema As DataRow)

        Dim dr_qtemacos As DataRow
        dr_qtemacos = dr_qtema
        dr_qtemacos("CmoResLiId") = dr_CmoCosItem("CmoCosMaId")
        dr_qtemacos("RfqCnId") = dr_RfqMaCn("RfqMaCnId")
        Dim dr_CmoPayItem As DataRow = dr_CmoCosItem.GetParentRow("cmopayma_cmocosma")
        If IsDBNull(dr_CmoPayItem("CmoPayCl")) Then
        Else
            dr_qtemacos("CmoPayCl") = dr_CmoPayItem("CmoPayCl")
        End If
        If IsDBNull(dr_CmoPayItem("CmoPayNo")) Then
        Else
            dr_qtemacos("CmoPayNo") = dr_CmoPayItem("CmoPayNo")
        End If
        If IsDBNull(dr_CmoCosItem("CmoCosLibId")) Then
        Else
            dr_qtemacos("CmoResLiCode") = dr_CmoCosItem("CmoCosLibId")
        End If

        dr_qtemacos("CmoResLiDe") = dr_CmoCosItem("CmoCosMaDe")
        dr_qtemacos("CmoResLiUm") = dr_CmoCosItem("CmoCosMaQ1Um")
        dr_qtemacos("QteMaQty") = dr_CmoCosItem("CmoCosMaQ1")

        ALVARIAValues(dr_qtemacos, True)
        UpdatePayCostQuotes()
    End Sub

    ''' <summary>
    ''' Resource path of the RFQ sync. It reloads the resource quotes and the resource totals for
    ''' this project and change order. For each contact it then checks each existing quote line
    ''' against the totals, deletes or refreshes it, adds lines for resources not yet quoted in the
    ''' RFQ's trades, and finally stores the contact's quote total. The contacts and quotes are
    ''' saved at the end.
    ''' </summary>
    Public Sub RfqSyncResources(rfqRow As DataRow)
        'Resources
        Dim drRfqMaCn As DataRow
        Dim drQteRes As DataRow
        Dim drRfqTdeSel As DataRow

        FillResourceQuotes()

        DT_ResTot.Clear()
        parProjectId_ResTot.Value = curProject
        parChangeOrderId_ResTot.Value = WoId
        ' The totals are filled only after both parameters hold the current project and change
        ' order, because the command uses them as its filter.
        FillDatatable(DT_ResTot, TA_ResTot, False)

        For Each drRfqMaCn In rfqRow.GetChildRows("rfqma_rfqmacn") 'Cursor: Contact

            Dim RfqMaCnId As Integer = drRfqMaCn("RfqMaCnId")
            Dim AddCoCnId As Integer = drRfqMaCn("AddCoCnId")
            Dim CostTotal As Decimal = 0


            For Each drQteRes In drRfqMaCn.GetChildRows("rfqmacn_qtema") 'Children of RfqMaCn
                Dim QteTdeId As Integer = drQteRes("QteTdeId")
                Dim QteMaId As Integer = drQteRes("QteMaId")
                Dim cmoResLiId As Integer = drQteRes("CmoResLiId")
                If IsDBNull(drQteRes("PrjPhId")) Then
                    ' A null phase becomes 0 so it can form part of the (resource, phase, change
                    ' order) key passed to Rows.Find.
                    drQteRes("PrjPhId") = 0
                End If
                Dim cmoResPhaId As Integer = drQteRes("PrjPhId")
                Dim qteQty As Decimal = 0
                Dim drParameters(2) As Object
                Dim drResUtilizedRow As DataRow
                drParameters(0) = cmoResLiId
                drParameters(1) = cmoResPhaId
                drParameters(2) = WoId
                ' The key array has to match the order of the primary key set in LoadPrjQteTables:
                ' resource id, phase, then change order.
                drResUtilizedRow = DT_ResTot.Rows.Find(drParameters)

                If IsNothing(drResUtilizedRow) Then
                    ' Without a matching total, the resource is no longer used for that phase and
                    ' change order, so the quote line is removed.
                    drQteRes.Delete()
                Else
                    Dim quoteTdeId As Integer = drQteRes("QteTdeId")
                    Dim corMaId As Integer = drQteRes("CorMaId")
                    Dim totalQty As Object = drResUtilizedRow("TotalQty")
                    ' A total quantity of 0 asks the user before deleting. Answering No keeps the
                    ' line and leaves it unchanged.
                    If totalQty = 0 Then
                        If XtraMessageBox.Show("Quote item  has qty of 0, do you want To delete?", "Quoted Items", System.Windows.Forms.MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                            drQteRes.Delete()
                        End If
                    Else
                        UpdateExistingQuoteResources(drQteRes, drResUtilizedRow)
                    End If
                End If

            Next
            ' The deletions and refreshes for this contact are saved before new lines are added,
            ' so GetMaxValue counts the current rows.
            UpdateResourceQuotes()

            For Each drRfqTdeSel In rfqRow.GetChildRows("rfqma_rfqtdesel")

                Dim rfqTdeId As Integer = drRfqTdeSel("tdeid")

                For Each row As DataRow In DT_ResTot.Rows
                    Dim RelatedRfqTdesId As Integer = row("CmoResLiTde")

                    ' Only totals whose resource trade matches one of the RFQ's selected trades
                    ' get a quote line.
                    If RelatedRfqTdesId = rfqTdeId Then
                        Dim cmoResLiId As Integer = row("CmoResLiId")
                        Dim dr_cmoResLib As DataRow = dtResourceLibrary.Rows.Find(cmoResLiId)

                        Dim cmoResLiTde As Integer = row("CmoResLiTde")
                        ' Rounded to whole units away from zero, so 12.5 becomes 13 and 12.4
                        ' becomes 12.
                        Dim TotalQty As Decimal = Math.Round(row("TotalQty"), 0, MidpointRounding.AwayFromZero)
                        Dim TotalHours As Decimal = row("TotalHours")
                        Dim ChangeOrderId As Integer = row("ChangeOrder")
                        Dim ResPhase As Integer = 0
                        Dim drQte As DataRow()
                        If IsDBNull(row("Phase")) Then
                            ' A total with no phase is matched against quote lines whose PrjPhId
                            ' is null. ResPhase stays 0 for any line created in that case.
                            drQte = dtPrjResourceQuotes.Select("CmoResLiId=" & cmoResLiId & " And PrjPhId Is NULL And QteTdeId=" & rfqTdeId _
                                                               & " And CorMaId=" & ChangeOrderId & " And RfqCnId=" & RfqMaCnId)
                        Else
                            ResPhase = row("Phase")
                            drQte = dtPrjResourceQuotes.Select("CmoResLiId=" & cmoResLiId & " And PrjPhId=" & ResPhase & " And QteTdeId=" & rfqTdeId _
                                                               & " And CorMaId=" & ChangeOrderId & " And RfqCnId=" & RfqMaCnId)
                        End If


                        ' Only missing lines are created here. Existing lines were already
                        ' refreshed in the first loop of this contact.
                        If drQte.Count = 0 Then
                            Dim dr_res_qte As DataRow = dtPrjResourceQuotes.NewRow
                            dr_res_qte("QteMaId") = GetMaxValue("qtema_res", "QteMaId", 10000)
                            dr_res_qte("CmoResLiId") = cmoResLiId
                            dr_res_qte("QteMaQty") = TotalQty
                            dr_res_qte("RfqCnId") = RfqMaCnId
                            dr_res_qte("QteTdeId") = rfqTdeId
                            dr_res_qte("CmoResLiDe") = dr_cmoResLib("CmoResLiDe")
                            dr_res_qte("CmoResLiUm") = dr_cmoResLib("CmoResLiUm")
                            dr_res_qte("QteItemType") = 3
                            dr_res_qte("AddCoCnId") = AddCoCnId 'Required field
                            dr_res_qte("PrjPhId") = ResPhase
                            dr_res_qte("CorMaId") = ChangeOrderId
                            dr_res_qte("RfqMaId") = rfqRow("RfqMaId")
                            dr_res_qte("RfqTdeSelId") = drRfqTdeSel("rfqtdeselid")

                            ALVARIAValues(dr_res_qte, True)
                            dtPrjResourceQuotes.Rows.Add(dr_res_qte)
                            UpdateResourceQuotes()
                        Else
                        End If

                    End If
                Next
            Next
            Dim r As DataRow()
            ' The filter only checks whether the contact has any resource quote lines. With none,
            ' the total is 0 and CalcQteTot is not called.
            r = dtPrjResourceQuotes.Select("RfqCnId=" & drRfqMaCn("RfqMaCnId"))
            If r.Length = 0 Then
                drRfqMaCn("RfqQteTot") = 0
            Else
                drRfqMaCn("RfqQteTot") = CalcQteTot(dtPrjResourceQuotes, RfqMaCnId)
            End If

        Next

        UpdateRfqCn()

        UpdateResourceQuotes()


    End Sub

    ''' <summary>
    ''' Recomputes one resource quote line from its total row. Resource types 100, 200 and 210 are
    ''' quoted in hours with unit "HR", and every other type is quoted in rounded quantity with the
    ''' library unit. The line total is quantity times the quoted unit price, for example 40 hours
    ''' at 55 giving 2200.
    ''' </summary>
    Public Sub UpdateExistingQuoteResources(qteRow As DataRow, resUtilRow As DataRow)
        Dim cmoResLiId As Integer = qteRow("CmoResLiId")
        Dim totalPrice As Decimal = 0
        Dim TotalHours As Decimal = resUtilRow("TotalHours")
        Dim drResLib As DataRow = dtResourceLibrary.Rows.Find(cmoResLiId)
        Dim TotalQtyNew As Decimal = Math.Round(resUtilRow("TotalQty"), 0, MidpointRounding.AwayFromZero)

        ' A missing description is filled from the resource library. An existing one is kept even
        ' if the library text differs.
        If IsDBNull(qteRow("CmoResLiDe")) Then
            qteRow("CmoResLiDe") = drResLib("CmoResLiDe")
        End If

        Dim QteMaId As Integer = qteRow("QteMaId")
        Dim totalQty As Decimal = 0


        Dim CmoResMaTy As Object = resUtilRow("CmoResMaTy")
        Select Case CmoResMaTy
            Case 100, 200, 210
                totalQty = TotalHours
                qteRow("CmoResLiUm") = "HR"
            Case Else
                totalQty = TotalQtyNew
                qteRow("CmoResLiUm") = drResLib("CmoResLiUm")
        End Select

        qteRow("QteItemType") = 3
        qteRow("QteMaQty") = totalQty

        totalPrice = totalQty * qteRow("QteMaUp")
        qteRow("QteMaTot") = totalPrice

        UpdateResourceQuotes()
    End Sub

    ''' <summary>
    ''' Creates an RFQ with the id the caller got from the database and saves it at once, so trade
    ''' and contact rows can refer to it. Trades are picked next. Cancel deletes and saves the RFQ
    ''' away. Otherwise vendors are picked, every RFQ is synced and the due date is set.
    ''' </summary>
    Public Sub CreateRfq(NewId As Integer, rfqType As Integer, rfqTypeDesc As String, Optional CreatedFrom As String = "Quotes")
        With Me
            Dim diaResult As DialogResult
            Dim dr_RfqMa As DataRow
            dr_RfqMa = .dtPrjRfq.NewRow()
            dr_RfqMa("RfqEntityId") = rfqType
            Dim rfqName As String = "New RFQ"
            Select Case CreatedFrom
                Case "Cost Model"
                    ' Only "Cost Model" takes the name from the type description. "Quotes" and any
                    ' other value keep "New RFQ".
                    rfqName = rfqTypeDesc
                Case "Quotes"
            End Select

            If IsNothing(rfqName) Then
                Exit Sub
            End If
            dr_RfqMa("RfqMaDe") = rfqName

            '******************** PriroLio - Real Pri Id Comes From Database now *************
            dr_RfqMa("RfqMaId") = NewId
            .dtPrjRfq.Rows.Add(dr_RfqMa)
            .UpdateRfq()

            ' rfqName is passed ByRef, so SelectTrades can replace it with a trade name or the
            ' text the user typed. That is why it is written to the row again afterwards.
            SelectTrades(dr_RfqMa, diaResult, rfqName)
            If diaResult = Windows.Forms.DialogResult.Cancel Then
                dr_RfqMa.Delete()   ' saved under the id the database gave it
                .UpdateRfq()
            Else
                SelectRfqVendors(dr_RfqMa)
                RfqSync()
                dr_RfqMa("RfqMaDe") = rfqName

                ' The due date is seven days from now, or the day before the project's bid date
                ' when one is set.
                Dim DateDue As DateTime = Now.AddDays(7)
                If IsDBNull(.DR_PrjInfo("PrjMaBidDate")) Then
                Else
                    Dim UpcomingDate As Date = .DR_PrjInfo("PrjMaBidDate")
                    DateDue = UpcomingDate.AddDays(-1)
                End If
                dr_RfqMa("RfqMaDateDue") = DateDue
                .UpdateRfq()

            End If
        End With

    End Sub

    ''' <summary>
    ''' Rebuilds a cost item from its library entry. It recomputes hours, days and quantity per day,
    ''' copies the plug unit prices, cost source and trade, then replaces every child resource with
    ''' the library's template resources. It returns early with nothing changed when the library
    ''' entry is missing or the quantity is 0. It ends by saving and recalculating the whole
    ''' project.
    ''' </summary>
    Public Sub SyncCostItem(ByRef drCostItem As DataRow)
        Dim CmoCosMaId As Integer = drCostItem("CmoCosMaId")
        Dim qty As Decimal = drCostItem("CmoCosMaQ1")
        Dim dr_CmoPayMa As DataRow = drCostItem.GetParentRow("cmopayma_cmocosma")
        Dim dr_CosLib As DataRow = dtCostItemLibrary.Rows.Find(drCostItem("CmoCosLibId"))
        If IsNothing(dr_CosLib) Then
            'Error - No libary value assigned
            Exit Sub
        End If
        Dim shiftHrs As Integer = 8
        If qty = 0 Then
            Exit Sub
        End If
        Dim hr As Decimal = dr_CosLib("CmoCosLibQ1Hr")
        Dim hrs, dy, qtyPerDay, qtyPerHour As Decimal
        hrs = 0
        dy = 0
        qtyPerDay = 0
        qtyPerHour = 0
        ' A library rate of 0 leaves hours, days and quantity per day at 0. Otherwise, quantity
        ' 100 at 20 per hour gives 5 hours, 0.625 days of 8 hours, and 160 per day.
        If hr = 0 Then
            hrs = 0
        Else
            hrs = qty / hr
            dy = hrs / shiftHrs
            qtyPerDay = qty / dy
        End If
        drCostItem("CmoCosMaHr") = Math.Round(hrs, 8)
        drCostItem("CmoCosMaCal") = 1
        drCostItem("CmoCosDay") = Math.Round(dy, 8)
        drCostItem("CmoCosQtyDay") = Math.Round(qtyPerDay, 8)
        ' The per-hour column receives the library's rate, not a value worked out from this item.
        drCostItem("CmoCosQtyHr") = Math.Round(hr, 8)
        drCostItem("CmoCosResLabHr") = 0


        drCostItem("CmoCostPlugLabUp") = ValidateDecimal(dr_CosLib("CmoCostPlugLabUp"))
        drCostItem("CmoCostPlugEqpUp") = ValidateDecimal(dr_CosLib("CmoCostPlugEqpUp"))
        drCostItem("CmoCostPlugMatUp") = ValidateDecimal(dr_CosLib("CmoCostPlugMatUp"))
        drCostItem("CmoCostPlugSubUp") = ValidateDecimal(dr_CosLib("CmoCostPlugSubUp"))
        drCostItem("CmoCostPlugOthUp") = ValidateDecimal(dr_CosLib("CmoCostPlugOthUp"))
        drCostItem("CmoCosSource") = ValidateCostSource(dr_CosLib("CmoCosSource"))
        If IsDBNull(dr_CosLib("CmoCosLibTde")) Then
        Else
            drCostItem("TdeId") = dr_CosLib("CmoCosLibTde")
        End If

        ' Old resources are deleted and saved before the template ones are added, so the item
        ' never holds both sets.
        For Each drOldRes As DataRow In drCostItem.GetChildRows("cmocosma_cmoresma")
            drOldRes.Delete()
        Next
        UpdateResources()

        For Each dr_Res As DataRow In dr_CosLib.GetChildRows("cmocoslib_cmoresma_lib")
            Dim cmoResLiId As Integer = dr_Res("CmoResLiId")
            Dim drResLib As DataRow = dtResourceLibrary.Rows.Find(cmoResLiId)
            Dim drResma As DataRow = DT_CmoResMa.NewRow
            Dim CmoResMaTy As Decimal = ValidateDecimal(drResLib("CmoResLiBr"))
            Dim CmoResMaUm As String = drResLib("CmoResLiUm")
            Dim CmoResMaDefDesc As Integer = dr_Res("CmoResMaDefDesc")
            Dim CmoResTotalQty As Decimal
            ' Library types above 299 scale with the cost item: a quantity of 50 with 2 per unit
            ' gives 100. Lower types take the template quantity as it is.
            If drResLib("CmoResLiTy") > 299 Then
                CmoResTotalQty = qty * dr_Res("CmoResQty")
            Else
                CmoResTotalQty = dr_Res("CmoResQty")
            End If
            Dim CmoResTotal As Decimal = 0
            Dim CmoResManHr As Decimal = 0
            drResma("CmoCosMaId") = drCostItem("CmoCosMaId")
            drResma("CmoPayId") = drCostItem("CmoPayId")
            drResma("PrjMaId") = drCostItem("PrjMaId")
            drResma("CmoResLiId") = drResLib("CmoResLiUi")
            drResma("CmoResRate") = drResLib("CmoResLiBr")
            drResma("CmoResQty") = CmoResTotalQty.ToString("n8")
            drResma("CmoResTotal") = CmoResTotal.ToString("n8")
            drResma("AlvariaCrBy") = curUser
            drResma("AlvariaCrByDa") = DateTimeMySqlFormat(Now)
            drResma("AlvariaMoBy") = curUser
            drResma("AlvariaMoByDa") = DateTimeMySqlFormat(Now)
            drResma("CmoResMaDefDesc") = CmoResMaDefDesc
            drResma("CorMaId") = drCostItem("CorMaId")
            drResma("CmoPayFactor") = 0
            drResma("CmoResManHr") = CmoResManHr.ToString("n8")
            drResma("CmoResQtyBilled") = 0
            drResma("CmoResUm") = CmoResMaUm
            drResma("CmoResMaTy") = drResLib("CmoResLiTy")

            drResma("CmoResLiEqpFuelCons") = drResLib("CmoResLiEqpFuelCons")
            drResma("CmoResLiEqpFuelType") = drResLib("CmoResLiEqpFuelType")
            drResma("CmoResLiEqpMaintCost") = drResLib("CmoResLiEqpMaintCost")
            drResma("CmoResLiEqpOwnCost") = drResLib("CmoResLiEqpOwnCost")
            drResma("CmoResLiEqpRepCost") = drResLib("CmoResLiEqpRepCost")
            drResma("CmoResLiEqpWearCost") = drResLib("CmoResLiEqpWearCost")
            drResma("ProductionBased") = drResLib("ProductionBased")

            ' Resources inherit the cost item's phase only when one is set. Otherwise PrjPhId
            ' keeps its default.
            If IsDBNull(drCostItem("PrjPhaId")) Then
            Else
                drResma("PrjPhId") = drCostItem("PrjPhaId")
            End If
            DT_CmoResMa.Rows.Add(drResma)
            UpdateResources()
        Next

        UpdateCostItems()
        ' Each resource was saved as it was added. Saving the cost item and then recalculating
        ' makes the server totals include the new resources.
        CalcPrjMaster(False, "", False)
    End Sub

    ''' <summary>
    ''' Opens the phase-default dialog for this project with a reference to this cost model, in
    ''' non-edit mode and with its ribbon page shown.
    ''' </summary>
    Public Sub ImportPhaseDefault()
        Dim diaPhaseDef As diaPhaseDef
        diaPhaseDef = New diaPhaseDef
        diaPhaseDef.prjNu = curProject
        diaPhaseDef.clsCostModel = Me
        diaPhaseDef.editMode = False
        diaPhaseDef.rpgDialog.Visible = True
        diaPhaseDef.ShowDialog()
    End Sub

    ''' <summary>
    ''' Loads the project's cost accounts, adds the table to DS_Prj and binds the grid lookup, which
    ''' stores CmoCosAccId and shows the code. Code and description are the visible columns, in that
    ''' order.
    ''' </summary>
    Private Sub LoadPrjCostAcc(prj As Integer)
        Dim sql As String = "SELECT * FROM cmocosacc WHERE PrjMaId =" & prj
        LoadCostAccountsTable(dtCmoCosAcc, taCmoCosAcc, prj)
        DS_Prj.Tables.Add(dtCmoCosAcc)
        With rilCmoCosAcc
            .DataSource = dtCmoCosAcc
            DefaultRepGridItemLookup(rilCmoCosAcc, False)
            .DisplayMember = "CmoCosAccCode"
            .ValueMember = "CmoCosAccId"
            With .View
                With .Columns("CmoCosAccCode")
                    .Caption = "Code"
                    .Width = 50
                    .Visible = True

                    .VisibleIndex = 1
                End With

                With .Columns("CmoCosAccDesc")
                    .Caption = "Cost Account"
                    .Width = 150
                    .Visible = True
                    .VisibleIndex = 2
                End With
            End With
        End With


    End Sub


    ''' <summary>
    ''' Each path is the project directory followed by a configured folder name and a trailing
    ''' backslash, ready for file names to be appended.
    ''' </summary>
    Private Sub SetupPrjFolders()
        prjDirectory = GetPrjDirectory(DR_PrjInfo, False)
        filePathRfi = prjDirectory & defFolderRfi & "\"
        filePathRfq = prjDirectory & defFolderRfq & "\"
        filePathBluestake = prjDirectory & defFolderDigNotification & "\"
        filePathCmo = prjDirectory & defFolderCmo & "\"
        filePathSetup = prjDirectory & defFolderSetup & "\"
        filePathTasks = prjDirectory & defFolderTasks & "\"
        filePathSubm = prjDirectory & defFolderSubm & "\"
    End Sub
    ''' <summary>
    ''' Makes sure the project has fuel rate rows. CreateFuelRates runs only when the refill comes
    ''' back empty.
    ''' </summary>
    Public Sub CheckFuelRates()
        FillPrjFuel()
        If DT_PrjFuel.Rows.Count = 0 Then
            CreateFuelRates(curProject)
        End If
    End Sub
    Private Sub SetupDocuments()
        ' Documents are loaded first because SetupCostModelRelations links pay items to this table
        ' through PayItemId.
        devart_mysql.LoadData(DS_Prj, dtDocMaPay, taDocMaPay, "SELECT * FROM vwdocpayitems WHERE PrjMaId=" & curProject, "payitemdoc", True)
    End Sub
    ''' <summary>
    ''' Loads documents, fuel rates, pay items, cost items, resources and takeoff items for the
    ''' current project or change order, applies their defaults and auto-increment setup, builds the
    ''' cost model relations and then the cost accounts.
    ''' </summary>
    Public Sub LoadPrjCostTables(prj As Integer)

        SetupDocuments()

        devart_mysql.LoadData(DS_Prj, DT_PrjFuel, TA_PrjFuel, "Select * FROM cmoresmafuel WHERE PrjMaId=" & curProject, "cmoresmafuel", True)
        ' Later refills of the fuel table overwrite local values with the database values,
        ' including edits that were not saved.
        TA_PrjFuel.FillLoadOption = LoadOption.OverwriteChanges
        CheckFuelRates()
        ' This local hides the targetMarkup field for the rest of the method. The field is set
        ' later by LoadCostModel.
        Dim targetMarkup As Decimal
        Select Case costModelType
            Case prjType.Projects
                ' CorMaId=0 keeps a base project to its own rows. InstallUnit adds the labour and
                ' equipment detail unit prices, for example 12 + 8 = 20.
                sqlCmoPayMa = "SELECT p.*, (p.CmoPayCostDetailLabUp + p.CmoPayCostDetailEqpUp) AS InstallUnit FROM cmopayma p WHERE CorMaId=0 AND PrjMaId=" & prj
                sqlCmoCosMa = "SELECT c.* FROM cmocosma c WHERE CorMaId=0 AND PrjMaId=" & prj
                sqlCmoResMa = "SELECT r.* FROM cmoresma r WHERE CorMaId=0 AND PrjMaId=" & prj
                devart_mysql.LoadData(DS_Prj, DT_CmoPayMa, TA_CmoPayMa, sqlCmoPayMa, "cmopayma", True)
                devart_mysql.LoadData(DS_Prj, DT_CmoCosMa, TA_CmoCosMa, sqlCmoCosMa, "cmocosma", True)
                devart_mysql.LoadData(DS_Prj, DT_CmoResMa, TA_CmoResMa, sqlCmoResMa, "cmoresma", True)



                ' A null target is passed as 0.
                targetMarkup = If(DR_PrjInfo("PrjMaTarget") Is DBNull.Value, 0, DR_PrjInfo("PrjMaTarget"))
                DefaultCmoValues(DT_CmoPayMa, DT_CmoCosMa, DT_CmoResMa, curProject, ShiftHours, targetMarkup, 0, 1, 1)
            Case prjType.ChangeOrders
                ' The change-order queries filter on CorMaId alone.
                sqlCmoPayMa = "Select *, (CmoPayCostDetailLabUp + CmoPayCostDetailEqpUp) AS InstallUnit FROM cmopayma WHERE CorMaId=" & WoId
                sqlCmoCosMa = "Select * FROM cmocosma WHERE CorMaId=" & WoId
                sqlCmoResMa = "Select * FROM cmoresma WHERE CorMaId=" & WoId
                devart_mysql.LoadData(DS_Prj, DT_CmoPayMa, TA_CmoPayMa, sqlCmoPayMa, "cmopayma", True)
                devart_mysql.LoadData(DS_Prj, DT_CmoCosMa, TA_CmoCosMa, sqlCmoCosMa, "cmocosma", True)
                devart_mysql.LoadData(DS_Prj, DT_CmoResMa, TA_CmoResMa, sqlCmoResMa, "cmoresma", True)
                DefaultCmoValues(DT_CmoPayMa, DT_CmoCosMa, DT_CmoResMa, curProject, ShiftHours, DR_PrjInfo("PrjMaTarget"), WoId,
                                 2, 2)
        End Select

        SetupAutoIncrement(TA_CmoPayMa, "CmoPayId")
        SetupAutoIncrement(TA_CmoCosMa, "CmoCosMaId")
        SetupAutoIncrement(TA_CmoResMa, "CmoResMaId")

        ' Takeoff rows belong to both the project and the change order, and new rows get 1 for
        ' every quantity factor and for the total.
        devart_mysql.LoadData(DS_Prj, dt_CmoPayTakIt, ta_CmoPayTakIt, "Select * FROM cmotakit WHERE PrjMaId=" & prj & " And CorMaId=" & WoId, "cmotakit", True)
        With dt_CmoPayTakIt
            .Columns("TakItQ1").DefaultValue = 1
            .Columns("TakItQ2").DefaultValue = 1
            .Columns("TakItQ3").DefaultValue = 1
            .Columns("TakItQ4").DefaultValue = 1
            .Columns("TakItQ5").DefaultValue = 1
            .Columns("TakItQ6").DefaultValue = 1
            .Columns("TakItTotal").DefaultValue = 1
            .Columns("PrjMaId").DefaultValue = curProject
            .Columns("CorMaId").DefaultValue = WoId
        End With

        ' Remembers how many relations existed before the cost model relations, so a failed setup
        ' can remove only the ones it added.
        Dim relationCount As Integer = DS_Prj.Relations.Count
        Try
            SetupCostModelRelations()
        Catch ex As Exception
            XtraMessageBox.Show("Error setting up cost model relations, Prirolio will clean project.", "Cost Model", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CleanPayItems(curProject)
            ' The relations the failed setup added (the failing one too) and their constraints come off,
            ' and the tasks and resources CleanPayItems cleaned are read again, or the retry meets the
            ' same names and the same orphan rows.
            Do While DS_Prj.Relations.Count > relationCount
                Dim rel As DataRelation = DS_Prj.Relations(DS_Prj.Relations.Count - 1)
                Dim fk As ForeignKeyConstraint = rel.ChildKeyConstraint
                DS_Prj.Relations.Remove(rel)
                If fk IsNot Nothing Then rel.ChildTable.Constraints.Remove(fk)
            Loop
            FillDatatable(DT_CmoCosMa, TA_CmoCosMa, True)
            FillDatatable(DT_CmoResMa, TA_CmoResMa, True)
            SetupCostModelRelations()
        End Try
        LoadPrjCostAcc(prj)

    End Sub

    Public Sub SetupCostModelRelations()

        ' Each pay item owns its cost items, and with the cascade rule deleting a pay item row in
        ' memory also deletes its cost items.
        REL_cmopayma_cmocosma = New DataRelation("cmopayma_cmocosma", DT_CmoPayMa.Columns("CmoPayId"), DT_CmoCosMa.Columns("CmoPayId"), True)
        DS_Prj.Relations.Add(REL_cmopayma_cmocosma)

        REL_cmopayma_cmocosma.ChildKeyConstraint.DeleteRule = System.Data.Rule.Cascade

        Dim REL_cmopayma_document As New DataRelation("cmopayma_document", DT_CmoPayMa.Columns("CmoPayId"), dtDocMaPay.Columns("PayItemId"), True)
        DS_Prj.Relations.Add(REL_cmopayma_document)

        Dim REL_CmoCosMa_TakeOffItems As New DataRelation("CostItemTakeoffItems", DT_CmoCosMa.Columns("CmoCosMaId"), dt_CmoPayTakIt.Columns("CmoCosMaId"), True)
        DS_Prj.Relations.Add(REL_CmoCosMa_TakeOffItems)
        REL_CmoCosMa_TakeOffItems.ChildKeyConstraint.DeleteRule = System.Data.Rule.Cascade

        ' These two quote relations are created without constraints, because CmoResLiId in the
        ' pay/cost quote table holds either a pay item id or a cost item id, depending on the item
        ' type.
        Dim REL_Qtema_Pay As New DataRelation("cmopayma_qtemapay", DT_CmoPayMa.Columns("CmoPayId"), dtPrjPayCostQuotes.Columns("CmoResLiId"), False)
        DS_Prj.Relations.Add(REL_Qtema_Pay)

        Dim REL_Qtema_Cos As New DataRelation("cmocosma_qtemacos", DT_CmoCosMa.Columns("CmoCosMaId"), dtPrjPayCostQuotes.Columns("CmoResLiId"), False)
        DS_Prj.Relations.Add(REL_Qtema_Cos)

        ' Cost items own their resources with a cascade rule, so deleting a cost item row also
        ' deletes its resources. SyncCostItem and GetFuelTotals walk this relation by name.
        REL_cmocosma_cmoresma = New DataRelation("cmocosma_cmoresma", DT_CmoCosMa.Columns("CmoCosMaId"), DT_CmoResMa.Columns("CmoCosMaId"), True)
        DS_Prj.Relations.Add(REL_cmocosma_cmoresma)
        REL_cmocosma_cmoresma.ChildKeyConstraint.DeleteRule = System.Data.Rule.Cascade

    End Sub

    Public Sub UpdateRfq()
        UpdateDatatable(dtPrjRfq, taPrjRfq, "")
    End Sub

    Public Sub UpdateRfqCn()
        UpdateDatatable(dtPrjRfqCn, taPrjRfqCn, "")
    End Sub
    ''' <summary>
    ''' Clearing before the refill drops rows that were deleted in the database since the last load.
    ''' </summary>
    Public Sub FillResourceQuotes()
        dtPrjResourceQuotes.Clear()
        FillDatatable(dtPrjResourceQuotes, taPrjResourceQuotes, False)
    End Sub
    Public Sub UpdateResourceQuotes()
        UpdateDatatable(dtPrjResourceQuotes, taPrjResourceQuotes, "")
    End Sub
    ''' <summary>
    ''' Reloads every RFQ child table. Quote lines are cleared before the contact table and the
    ''' contacts are refilled before the quote lines, which matches the constrained contact-to-quote
    ''' relations.
    ''' </summary>
    Public Sub FillQuotes()
        dtPrjRfqAttachments.Clear()
        dtPrjRfqTrades.Clear()
        dtPrjResourceQuotes.Clear()
        dtPrjPayCostQuotes.Clear()
        dtPrjRfqCn.Clear()

        FillDatatable(dtPrjRfqCn, taPrjRfqCn, False)
        FillDatatable(dtPrjRfqTrades, taPrjRfqTrades, False)
        FillDatatable(dtPrjRfqAttachments, taPrjRfqAttachments, False)


        FillDatatable(dtPrjResourceQuotes, taPrjResourceQuotes, False)
        FillDatatable(dtPrjPayCostQuotes, taPrjPayCostQuotes, False)
    End Sub
    Public Sub FillPayCostQuotes()

        dtPrjPayCostQuotes.Clear()
        FillDatatable(dtPrjPayCostQuotes, taPrjPayCostQuotes, False)
    End Sub
    Public Sub UpdatePayCostQuotes()
        UpdateDatatable(dtPrjPayCostQuotes, taPrjPayCostQuotes, "")
    End Sub
    Public Sub UpdateRfqAttachments()
        UpdateDatatable(dtPrjRfqAttachments, taPrjRfqAttachments, "")
    End Sub
    Public Sub UpdateRfqTrades()
        UpdateDatatable(dtPrjRfqTrades, taPrjRfqTrades, "")
    End Sub
    ''' <summary>
    ''' Loads the RFQ header, contact, attachment, trade and quote tables for one change order (0
    ''' for a base project). It builds the parameterised resource-totals command and its key, links
    ''' the tables with named relations, and sets the defaults that new rows in each table receive.
    ''' </summary>
    Public Sub LoadPrjQteTables(CorMaId As Integer)
        Dim sql_rfqma As String = "Select * FROM rfqma WHERE PrjMaId=" & curProject & " And CorMaId=" & CorMaId
        Dim sql_rfqmacn As String = "Select * FROM rfqmacn WHERE PrjMaId=" & curProject & " And CorMaId=" & CorMaId

        Dim sql_qtema_res As String = "Select * FROM v_resqtetot WHERE PrjMaId=@PrjId And CorMaId=" & WoId
        ' Parameterised query for the resource totals. Project and change order are supplied
        ' through the two parameters rather than written into the text.
        sql_qtema_res = "SELECT * FROM v_resqtetot WHERE PrjMaId=@ProjectId AND ChangeOrder = @ChangeOrderId"
        Dim sql_rfqmaatt As String = " Select * FROM rfqmaatt WHERE PrjMaId=" & curProject & " And CorMaId=" & CorMaId
        Dim sql_rfqtdesel As String = " Select * FROM rfqtdesel WHERE PrjMaId=" & curProject & " And CorMaId=" & CorMaId
        Dim sql_qtema_pay As String = "Select * FROM qtema_res WHERE PrjMaId=" & curProject & " And CorMaId=" & CorMaId
        Dim sql_qtemapay As String = "SELECT * FROM qtema_pay WHERE PrjMaId=" & curProject & " AND CorMaId=" & CorMaId

        devart_mysql.LoadData(DS_Prj, dtPrjRfq, taPrjRfq, sql_rfqma, "rfqma", True)

        Dim sql_QuoteRequest As String = "SELECT * FROM quote_request WHERE ProjectId=" & curProject & " And ChangeOrderId=" & CorMaId
        LoadDataTable(dtQuoteRequest, taQuoteRequest, sql_rfqma, True)

        devart_mysql.LoadData(DS_Prj, dtPrjRfqCn, taPrjRfqCn, sql_rfqmacn, "rfqmacn", True)
        ' Set up TableAdapter with SelectCommand

        Using connection As New MySqlConnection(csPrirolio) 'connection string for MySqlConnector
            connection.Open()
            cmdPrjRfqCn = New MySqlCommand(sql_qtema_res, connection)
            parProjectId_ResTot = New MySqlParameter("@ProjectId", MySqlDbType.Int32)
            cmdPrjRfqCn.Parameters.Add(parProjectId_ResTot)
            parChangeOrderId_ResTot = New MySqlParameter("@ChangeOrderId", MySqlDbType.Int32)
            cmdPrjRfqCn.Parameters.Add(parChangeOrderId_ResTot)

            TA_ResTot.SelectCommand = cmdPrjRfqCn
            ' FillSchema reads only the columns, so the three-column key can be set before any
            ' rows are loaded.
            TA_ResTot.FillSchema(DT_ResTot, SchemaType.Source)

            Dim resTotKey() As DataColumn
            ReDim resTotKey(2)
            resTotKey(0) = DT_ResTot.Columns("CmoResLiId")
            resTotKey(1) = DT_ResTot.Columns("Phase")
            resTotKey(2) = DT_ResTot.Columns("ChangeOrder")
            DT_ResTot.PrimaryKey = resTotKey

        End Using

        devart_mysql.LoadData(DS_Prj, dtPrjRfqAttachments, taPrjRfqAttachments, sql_rfqmaatt, "rfqmaatt", True)
        devart_mysql.LoadData(DS_Prj, dtPrjRfqTrades, taPrjRfqTrades, sql_rfqtdesel, "rfqtdesel", True)
        devart_mysql.LoadData(DS_Prj, dtPrjResourceQuotes, taPrjResourceQuotes, sql_qtema_pay, "qtema", True)
        devart_mysql.LoadData(DS_Prj, dtPrjPayCostQuotes, taPrjPayCostQuotes, sql_qtemapay, "qtemapay", True)

        ' Establish a relationship between the two tables
        DR_rfqma_rfqmacn = New DataRelation("rfqma_rfqmacn", dtPrjRfq.Columns("RfqMaId"), dtPrjRfqCn.Columns("RfqMaId"), True)
        DS_Prj.Relations.Add(DR_rfqma_rfqmacn)

        DR_rfqmacn_qtema = New DataRelation("rfqmacn_qtema", dtPrjRfqCn.Columns("RfqMaCnId"), dtPrjResourceQuotes.Columns("RfqCnId"), True)

        DS_Prj.Relations.Add(DR_rfqmacn_qtema)

        Dim DR_rfqmacn_qtemapay As New DataRelation("rfqmacn_qtemapay", dtPrjRfqCn.Columns("RfqMaCnId"), dtPrjPayCostQuotes.Columns("RfqCnId"), True)
        DS_Prj.Relations.Add(DR_rfqmacn_qtemapay)

        DR_rfqma_rfqtdesel = New DataRelation("rfqma_rfqtdesel", dtPrjRfq.Columns("RfqMaId"), dtPrjRfqTrades.Columns("RfqMaId"), True)
        DS_Prj.Relations.Add(DR_rfqma_rfqtdesel)

        DR_rfqma_rfqmaatt = New DataRelation("rfqma_rfqmaatt", dtPrjRfq.Columns("RfqMaId"), dtPrjRfqAttachments.Columns("RfqMaId"), True)
        DS_Prj.Relations.Add(DR_rfqma_rfqmaatt)


        Dim TodayDate As DateTime = Now.AddDays(7)

        With dtPrjRfq
            .Columns("CorMaId").DefaultValue = WoId
            .Columns("AlvariaCrBy").DefaultValue = curUser
            .Columns("AlvariaMoBy").DefaultValue = curUser
            .Columns("PrjMaId").DefaultValue = curProject
            .Columns("RfqMaDate").DefaultValue = Now.Date
            .Columns("RfqMaSubBy").DefaultValue = curUser
            ' New RFQs default to entity 1, which the sync handles on the pay and cost item path.
            .Columns("RfqEntityId").DefaultValue = 1
        End With

        With dtPrjRfqCn
            .Columns("CorMaId").DefaultValue = WoId
            .Columns("PrjMaId").DefaultValue = curProject
            .Columns("RfqQteTot").DefaultValue = 0.0000
            .Columns("RfqQteAward").DefaultValue = "0"
            .Columns("RfqMaCnRfqSent").DefaultValue = "0"
            .Columns("RfqMaCnBid").DefaultValue = "0"
            .Columns("RfqMaCnQte").DefaultValue = "0"
            .Columns("AlvariaCrBy").DefaultValue = curUser
            .Columns("AlvariaMoBy").DefaultValue = curUser
        End With
        With dtPrjResourceQuotes
            .Columns("CorMaId").DefaultValue = WoId
            ' Auto-increment is turned off because new quote ids are always given from GetMaxValue
            ' before the row is added.
            .Columns("QteMaId").AutoIncrement = False
            .Columns("QteMaId").DefaultValue = 0
            .Columns("QteMaUp").DefaultValue = 0.0000
            .Columns("QteMaTot").DefaultValue = 0
            .Columns("QteAward").DefaultValue = 0
            .Columns("QteMaPlugItem").DefaultValue = "0"
            .Columns("QteMaFreeItem").DefaultValue = "0"
            .Columns("QteMaIncWith").DefaultValue = 0
            .Columns("PrjMaId").DefaultValue = curProject
            .Columns("AlvariaCrBy").DefaultValue = curUser
            .Columns("AlvariaMoBy").DefaultValue = curUser
        End With
        With dtPrjPayCostQuotes
            .Columns("CorMaId").DefaultValue = WoId
            .Columns("QteMaId").AutoIncrement = False
            .Columns("QteMaId").DefaultValue = 0
            .Columns("QteMaUp").DefaultValue = 0.0000
            .Columns("QteMaTot").DefaultValue = 0
            .Columns("QteAward").DefaultValue = 0
            .Columns("QteMaPlugItem").DefaultValue = 0
            .Columns("QteMaFreeItem").DefaultValue = 0
            .Columns("QteMaIncWith").DefaultValue = 0
            .Columns("PrjMaId").DefaultValue = curProject
            .Columns("AlvariaCrBy").DefaultValue = curUser

        End With

        With dtPrjRfqAttachments
            .Columns("CorMaId").DefaultValue = WoId
            .Columns("PrjMaId").DefaultValue = curProject
        End With

        With dtPrjRfqTrades
            .Columns("CorMaId").DefaultValue = WoId
        End With

        qteTableLoaded = True

        ' The RFQ lookup stores RfqMaId and shows the description, sorted ascending.
        With rilPrjRfq
            .DataSource = dtPrjRfq
            .DisplayMember = "RfqMaDe"
            .ValueMember = "RfqMaId"
            DefaultRepositoryItemLookup(rilPrjRfq)
            With .Columns("RfqMaDe")
                .Caption = "RFQ Description"
                .Width = 400
                .Visible = True
                .SortOrder = ColumnSortOrder.Ascending
            End With
        End With

    End Sub

    ''' <summary>
    ''' Runs the project calculation on the server for this project and change order, refills the
    ''' cost tables, and compares PrjMaTotCost before and after. A change from 1000 to 1250 reports
    ''' an adjustment of 250 in currency format when asked, and both values are written to the event
    ''' history.
    ''' </summary>
    Public Sub CalcPrjMaster(Optional ByVal ClearData As Boolean = False, Optional ByVal EventDescription As String = "", Optional ShowCostAdjustment As Boolean = False)
        StartWaitForm(curPrjNuDesc, "Calculating...")
        ' A null cost before the run counts as 0, so the first calculation reports the full total
        ' as the adjustment.
        Dim BeforeCost As Decimal = If(DR_PrjInfo("PrjMaTotCost") Is DBNull.Value, 0, DR_PrjInfo("PrjMaTotCost"))
        If EventDescription = "" Then
            EventDescription = "Project Calculation"
        End If

        clsCostModel.ExecuteCalcProjectDetails(curProject, WoId, "%")

        ' The refill has to come before the after value is read, because DR_PrjInfo only shows the
        ' new total once the project table is refilled.
        FillCostModelTables(ClearData)
        Dim AfterCost As Decimal = DR_PrjInfo("PrjMaTotCost") 'Project costs after Execute
        Dim CostAdjustment As Decimal = AfterCost - BeforeCost
        If ShowCostAdjustment Then
            XtraMessageBox.Show("Project cost was adjusted by: " & CostAdjustment.ToString("c"), EventDescription, MessageBoxButtons.OK)
        End If

        EventNewValue = AfterCost
        EventOldValue = BeforeCost
        AddEventHistory("Data Update", EventDescription, "Project", curProject, curProject, "", "", False)
        StopWaitForm()
    End Sub

    ''' <summary>
    ''' Returns the pay item's cost unit price raised by the overhead share and then by the target
    ''' markup. Cost 10 with overhead 20 on direct cost 100 gives 10 × 1.2 = 12, and a markup of
    ''' 0.15 gives 13.8. With a direct cost of 0 the overhead share stays 0.
    ''' </summary>
    Public Function CalcPayItemBalances(dr_payrow As DataRow)
        Dim iBalance As Decimal = 0
        Dim tAdjustment As Decimal = 0
        Dim dex As Decimal
        Dim currentCostUnitPrice As Decimal = dr_payrow("CmoPayCostUp")

        If DR_PrjInfo("PrjMaDirCost") = 0 Then
        Else
            dex = DR_PrjInfo("PrjMaOhCost") / DR_PrjInfo("PrjMaDirCost") ' direct cost %
        End If
        tAdjustment = currentCostUnitPrice + (currentCostUnitPrice * dex)
        iBalance = (tAdjustment + (tAdjustment * targetMarkup)).ToString("n8")


        CalcPayItemBalances = iBalance
    End Function

    ''' <summary>
    ''' Adds fuel use to the three ByRef totals without resetting them, so callers start them at
    ''' zero. Only resource type 200 counts. Fuel type 1 goes to red, 2 to gas and 3 to highway,
    ''' each as consumption × quantity × the parent cost item's hours; 3 gal/hr × 2 units × 10 hours
    ''' adds 60.
    ''' </summary>
    Public Sub GetFuelTotals(ByRef totalHwyGallons As Decimal, ByRef totalRedGallons As Decimal, ByRef totalGasGallons As Decimal)
        Dim totalGallons As Decimal = 0
        Dim totalFuelCost As Decimal = 0
        For Each dr_Res As DataRow In DT_CmoResMa.Rows
            Dim resAdjustGallons As Decimal = 0
            Dim resAdjustFuel As Decimal = 0

            Dim DR_resLib As DataRow = dtResourceLibrary.Rows.Find(dr_Res("CmoResLiId"))
            Dim dr_CosItem As DataRow = dr_Res.GetParentRow("cmocosma_cmoresma")
            Select Case dr_Res("CmoResMaTy")
                Case 100
                Case 200
                    ' Rows whose consumption is 0 get their fuel and equipment cost fields from
                    ' the resource library before the gallons are counted.
                    If dr_Res("CmoResLiEqpFuelCons") = 0 Then 'this is only to update record on call out pay items before these values were mapped.
                        dr_Res("CmoResLiEqpFuelCons") = DR_resLib("CmoResLiEqpFuelCons")
                        dr_Res("CmoResLiEqpFuelType") = DR_resLib("CmoResLiEqpFuelType")
                        dr_Res("CmoResLiEqpOwnCost") = DR_resLib("CmoResLiEqpOwnCost")
                        dr_Res("CmoResLiEqpMaintCost") = DR_resLib("CmoResLiEqpMaintCost")
                        dr_Res("CmoResLiEqpRepCost") = DR_resLib("CmoResLiEqpRepCost")
                        dr_Res("CmoResLiEqpWearCost") = DR_resLib("CmoResLiEqpWearCost")
                    End If
                    Select Case dr_Res("CmoResLiEqpFuelType")
                        Case 1
                            totalRedGallons = totalRedGallons + (dr_Res("CmoResLiEqpFuelCons") * dr_Res("CmoResQty") * dr_CosItem("CmoCosMaHr"))
                        Case 2
                            totalGasGallons = totalGasGallons + (dr_Res("CmoResLiEqpFuelCons") * dr_Res("CmoResQty") * dr_CosItem("CmoCosMaHr"))
                        Case 3
                            totalHwyGallons = totalHwyGallons + (dr_Res("CmoResLiEqpFuelCons") * dr_Res("CmoResQty") * dr_CosItem("CmoCosMaHr"))
                    End Select
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Copies the cost breakdown of one pay item onto another, saves the target pay item and
    ''' recalculates the project, with a wait form shown during the copy.
    ''' </summary>
    Public Sub PayItemCbsCopy(ByRef payItemRow As DataRow, fromPrj As Boolean, copiedPayRow As DataRow)
        ' copy cmocosmas

        LoadCopiedCostItemsByPayItem(copiedPayRow("CmoPayId"))

        StartWaitForm("Copying", "Pay Item History")

        PastePayCostItems(copiedPayRow, payItemRow)

        ALVARIAValues(payItemRow, False)
        UpdatePayItems()
        CalcPrjMaster(False, "", False)

        StopWaitForm()
    End Sub
    ''' <summary>
    ''' Copies every cost item of the copied pay item under the new pay item, scaled to the new pay
    ''' quantity. Each copy is saved and refilled to get its stored id, and the copied cost item's
    ''' resources are added under that id on one shared connection.
    ''' </summary>
    Public Sub PastePayCostItems(copiedPayRow As DataRow, newPayRow As DataRow)
        Dim ItQ1 As Decimal
        Dim ItQty As Decimal
        Dim newCmoCosMaId As Integer
        LoadCopiedCostItemsByPayItem(copiedPayRow("CmoPayId"))

        For Each dr_copiedItem In DT_CopiedCostItems.Rows
            If copiedPayRow("CmoPayQt") = 0 Then
                ItQ1 = 0
            Else
                ' The per-unit ratio of the source: 400 of cost quantity on a pay quantity of 200
                ' is 2 per unit. With a source pay quantity of 0 the ratio is 0.
                ItQ1 = dr_copiedItem("CmoCosMaQ1") / copiedPayRow("CmoPayQt")
            End If
            newPayRow("CmoPayUp") = copiedPayRow("CmoPayUp")

            If dr_copiedItem("CmoCosMaHr") = 0 Then
                ItQty = 0
            Else
                ' Production rate of the source, quantity per hour: 400 over 20 hours is 20. Zero
                ' source hours make the rate 0.
                ItQty = dr_copiedItem("CmoCosMaQ1") / dr_copiedItem("CmoCosMaHr")
            End If

            Dim newPayQty As Decimal = newPayRow("CmoPayQt")
            Dim Qty1, CosQty2 As Decimal

            Dim umType As Integer = GetUmType(dr_copiedItem("CmoCosMaQ1Um"))
            ' Unit type 9 fixes the quantity at 1. Every other unit scales, so a new pay quantity
            ' of 50 at 2 per unit gives 100.
            If umType = 9 Then
                Qty1 = 1
            Else
                Qty1 = newPayQty * ItQ1
            End If

            Dim drCostItemMa As DataRow = DT_CmoCosMa.NewRow
            ' The id the new row got is kept, because copying ItemArray overwrites every column,
            ' the id included.
            newCmoCosMaId = drCostItemMa("CmoCosMaId")
            drCostItemMa.ItemArray = dr_copiedItem.ItemArray
            drCostItemMa("CmoCosMaId") = newCmoCosMaId
            drCostItemMa("CmoPayId") = newPayRow("CmoPayId")
            drCostItemMa("PrjMaId") = newPayRow("PrjMaId")

            drCostItemMa("CmoCosMaQ1") = Qty1.ToString("n8")
            drCostItemMa("CorMaId") = WoId
            drCostItemMa("CmoPaySt") = defCmoPaySt
            If IsDBNull(newPayRow("CmoPaySuId")) Then
            Else
                drCostItemMa("PrjPhaId") = newPayRow("CmoPaySuId")
            End If

            If IsDBNull(newPayRow("CmoCosAccId")) Then
            Else
                drCostItemMa("CmoCosAccId") = newPayRow("CmoCosAccId")
            End If


            If ItQty = 0 Then
                drCostItemMa("CmoCosMaHr") = 0
                drCostItemMa("CmoCosQtyHr") = 0
                drCostItemMa("CmoCosDay") = 0
                drCostItemMa("CmoCosQtyDay") = 0
            Else

                ' Hours keep the source rate: 100 at 20 per hour is 5 hours, and with 8 shift
                ' hours that is 0.625 days.
                Dim newHours As Decimal = Qty1 / ItQty

                drCostItemMa("CmoCosMaHr") = newHours.ToString("n8")
                drCostItemMa("CmoCosDay") = (newHours / ShiftHours).ToString("n8")

            End If

            If IsDBNull(newPayRow("CmoPaySuId")) Then
            Else
                drCostItemMa("PrjPhaId") = newPayRow("CmoPaySuId")
            End If
            ALVARIAValues(drCostItemMa, True)

            DT_CmoCosMa.Rows.Add(drCostItemMa)
            UpdateCostItems()

            FillCostItems()
            ' The id is read again after the save and refill, so the resources are attached to the
            ' id the row holds now.
            newCmoCosMaId = drCostItemMa("CmoCosMaId")

            DT_CopiedResItems.Clear()
            LoadCopiedResItems(dr_copiedItem("CmoCosMaId"))
            Dim ProductionBased As Object
            Using connection As New MySqlConnection(csPrirolio)
                connection.Open()
                For Each dr_copiedRes In DT_CopiedResItems.Rows
                    Dim newCmoResLiId As Integer = dr_copiedRes("CmoResLiId")
                    ProductionBased = dr_copiedRes("ProductionBased")

                    ' Only production-based resources set CosQty2 from their own quantity. Other
                    ' resources pass whatever CosQty2 last held for this cost item, starting at 0.
                    If ProductionBased = True Then
                        CosQty2 = CDec(dr_copiedRes("CmoResQty")).ToString("n8")
                    End If
                    AddResources(newCmoCosMaId, newCmoResLiId, connection, CosQty2)
                Next
            End Using
        Next
    End Sub
    ''' <summary>
    ''' Stores on each project fuel row the summed CmoResLiEqpFuelConsTotal of type-200 resources
    ''' using that fuel, or 0 when none match, and saves the fuel table.
    ''' </summary>
    Public Sub CalcPrjFuel()
        For Each dr_prjFuel In DT_PrjFuel.Rows 'PrjFuel Rows created from FuelEntities
            Dim CmoResLiFuelId As Integer = dr_prjFuel("CmoResLiFuelId")

            Dim FuelConsTotal As Decimal = 0
            ' Compute returns DBNull when no row matches the filter, so that case keeps the total
            ' at 0 instead of converting the null.
            If IsDBNull(DT_CmoResMa.Compute("SUM(CmoResLiEqpFuelConsTotal)", "CmoResLiEqpFuelType=" & CmoResLiFuelId & " AND CmoResMaTy=200 AND CmoResLiEqpFuelConsTotal IS NOT NULL")) Then

            Else
                FuelConsTotal = DT_CmoResMa.Compute("SUM(CmoResLiEqpFuelConsTotal)", "CmoResLiEqpFuelType=" & CmoResLiFuelId & " AND CmoResMaTy=200 AND CmoResLiEqpFuelConsTotal IS NOT NULL")
            End If

            dr_prjFuel("CmoResMaFuelConsTotal") = FuelConsTotal
        Next

        UpdatePrjFuel()
    End Sub

    ''' <summary>
    ''' Sets an equipment resource's hourly rate to fuel cost plus maintenance, ownership, repair
    ''' and wear, and its total to rate × man-hours. At 4 gal/hr and 3 per gallon with 2 + 5 + 1 +
    ''' 0.5 of other costs, the rate is 20.5, and over 10 hours the total is 205.
    ''' </summary>
    Public Sub UpdateFuelItems(ByRef dr_resource As DataRow, dr_PrjFuel As DataRow)
        Dim totalPrice As Decimal = 0
        Dim DR_resLib As DataRow = dtResourceLibrary.Rows.Find(dr_resource("CmoResLiId"))
        Dim TotalHours As Decimal = dr_resource("CmoResManHr")
        Dim cmoResRate As Decimal = dr_resource("CmoResRate")
        If IsDBNull(dr_resource("CmoResLiEqpFuelCons")) Then
            dr_resource("CmoResLiEqpFuelCons") = 0
        End If
        Dim resFuel As Decimal = dr_resource("CmoResLiEqpFuelCons") 'gallons / hr
        Dim fuelUnitPrice As Decimal = 0

        Dim TotalRateAdjGallon As Decimal = resFuel * TotalHours
        Dim resFuelType As Integer = dr_resource("CmoResLiEqpFuelType")
        Dim fuelRate As Decimal = dr_PrjFuel("CmoResMaFuelRate")
        Dim RateAdjGallon As Decimal = resFuel * fuelRate
        Dim TotalAdjGallon As Decimal = TotalHours * fuelRate
        Dim resMaint As Decimal = dr_resource("CmoResLiEqpMaintCost")
        Dim resOwn As Decimal = dr_resource("CmoResLiEqpOwnCost")
        Dim resRep As Decimal = dr_resource("CmoResLiEqpRepCost")
        Dim resWear As Decimal = dr_resource("CmoResLiEqpWearCost")
        ' RateAdjGallon[%] = (CmoResLiEqpFuelCons * CmoResMaFuelRate) + CmoResLiEqpMaintCost + CmoResLiEqpOwnCost + CmoResLiEqpRepCost + CmoResLiEqpWearCost
        fuelRate = (resFuel * fuelRate)

        fuelUnitPrice = fuelRate + resMaint + resOwn + resRep + resWear

        ' A rate of 0 reloads every cost component from the resource library and prices again. If
        ' the resource's existing rate is higher than the new price, the existing rate is kept.
        If fuelUnitPrice = 0 Then
            dr_resource("CmoResLiEqpOwnCost") = DR_resLib("CmoResLiEqpOwnCost")
            dr_resource("CmoResLiEqpMaintCost") = DR_resLib("CmoResLiEqpMaintCost")
            dr_resource("CmoResLiEqpOwnCost") = DR_resLib("CmoResLiEqpOwnCost")
            dr_resource("CmoResLiEqpRepCost") = DR_resLib("CmoResLiEqpRepCost")
            dr_resource("CmoResLiEqpWearCost") = DR_resLib("CmoResLiEqpWearCost")
            dr_resource("CmoResLiEqpFuelCons") = DR_resLib("CmoResLiEqpFuelCons")
            resMaint = DR_resLib("CmoResLiEqpMaintCost")
            resOwn = DR_resLib("CmoResLiEqpOwnCost")
            resRep = DR_resLib("CmoResLiEqpRepCost")
            resWear = DR_resLib("CmoResLiEqpWearCost")
            resFuel = DR_resLib("CmoResLiEqpFuelCons")
            fuelRate = (resFuel * CDec(dr_PrjFuel("CmoResMaFuelRate")))
            fuelUnitPrice = fuelRate + resMaint + resOwn + resRep + resWear

            If cmoResRate > fuelUnitPrice Then
                fuelUnitPrice = cmoResRate
            End If

        Else
        End If


        dr_resource("CmoResRate") = fuelUnitPrice.ToString("n8")
        totalPrice = fuelUnitPrice * TotalHours

        dr_resource("CmoResTotal") = totalPrice.ToString("n8")
    End Sub

    ''' <summary>
    ''' Each Update* wrapper saves one table. If the save throws, the exception is reported with a
    ''' message saying others changed the data, and the cost model is cleared, refilled and
    ''' recalculated, which drops any unsaved local edits.
    ''' </summary>
    Public Sub UpdateTakeoffItems()
        Dim ChangeItem As String = "Pay Item Takeoff"
        Try

            UpdateDatatable(dt_CmoPayTakIt, ta_CmoPayTakIt, "")
        Catch ex As Exception
            SubmitException("PrjUpdate", ex, ChangeItem & " have been updated by others, New changes will be uploaded.", curPrjNuDesc)
            ClearFillCalcProject()
        End Try
    End Sub
    Public Sub UpdatePhases()
        Dim ChangeItem As String = "Phases"
        Try
            ' Phases are saved before the recalculation so the server totals include the phase
            ' changes.
            UpdateDatatable(dtPhase, taPhase, "")
            CalcPrjMaster(False, "", False)
        Catch ex As Exception
            SubmitException("PrjUpdate", ex, ChangeItem & " have been updated by others, New changes will be uploaded.", curPrjNuDesc)
            ClearFillCalcProject()
        End Try
    End Sub
    Public Sub UpdateResources()
        Dim ChangeItem As String = "Resources"
        Try
            ' The modifier and timestamp are stamped just before the save, so only rows edited
            ' since the last save get them.
            StampModifiedAuditFields(DT_CmoResMa)
            UpdateDatatable(DT_CmoResMa, TA_CmoResMa, "")
        Catch ex As Exception
            SubmitException("Update - Resources", ex, ChangeItem & " have been updated by others, New changes will be uploaded.", curPrjNuDesc)
            ClearFillCalcProject()
        End Try

    End Sub
    Public Sub UpdatePayItems()
        Dim ChangeItem As String = "Pay Items"
        Try
            StampModifiedAuditFields(DT_CmoPayMa)
            UpdateDatatable(DT_CmoPayMa, TA_CmoPayMa, "SELECT * FROM cmopayma")
        Catch ex As Exception
            SubmitException("Update - Pay Items", ex, ChangeItem & " have been updated by others, New changes will be uploaded.", curPrjNuDesc)
            ClearFillCalcProject()
        End Try
    End Sub
    Public Sub UpdateCostItems()
        Dim ChangeItem As String = "Work Tasks"
        Try
            StampModifiedAuditFields(DT_CmoCosMa)
            UpdateDatatable(DT_CmoCosMa, TA_CmoCosMa, "")
        Catch ex As Exception
            SubmitException("Update - Work Tasks", ex, ChangeItem & " have been updated by others, New changes will be uploaded.", curPrjNuDesc)
            ClearFillCalcProject()
        End Try
    End Sub
    ''' <summary>
    ''' Saves the project row. On failure the project table is cleared and refilled, and DR_PrjInfo
    ''' and the soft-cost object are pointed at the new row, because the old row object no longer
    ''' belongs to the table.
    ''' </summary>
    Public Sub UpdateProjectTable()
        Dim ChangeItem As String = "Project Table"
        Try
            StampModifiedAuditFields(DT_prjma)
            UpdateDatatable(DT_prjma, TA_prjma, "")
        Catch ex As Exception
            SubmitException("Update - Project", ex, ChangeItem & " have been updated by others, New changes will be uploaded.", curPrjNuDesc)
            DT_prjma.Clear()
            FillProject()
            DR_PrjInfo = DT_prjma.Rows.Find(curProject)
            If clsProjectSoftCost IsNot Nothing Then
                clsProjectSoftCost.drProject = DR_PrjInfo
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Stamps the user id and current time on rows in the Modified state only. Added and deleted
    ''' rows are skipped, as are tables that are empty or lack either audit column.
    ''' </summary>
    Private Sub StampModifiedAuditFields(dt As DataTable)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then Exit Sub
        If Not (dt.Columns.Contains("AlvariaMoBy") AndAlso dt.Columns.Contains("AlvariaMoByDa")) Then Exit Sub

        For Each dr As DataRow In dt.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
            dr("AlvariaMoBy") = CurUserId
            dr("AlvariaMoByDa") = DateTimeMySqlFormat(Now)
        Next
    End Sub

    ''' <summary>
    ''' Clears the pay, cost, resource and takeoff tables before refilling them, so rows removed in
    ''' the database disappear, and then runs the project calculation.
    ''' </summary>
    Public Sub ClearFillCalcProject()
        FillCostModelTables(True)
        CalcPrjMaster(False, "", False)
    End Sub

    ''' <summary>
    ''' For each project fuel row, reprices the type-200 resources that use that fuel and stores
    ''' their total gallons and the fuel cost. 40 gallons at a rate of 3 gives 120. The project is
    ''' recalculated once, after all fuel rows.
    ''' </summary>
    Public Sub CalcFuel()
        Dim gallonHr As Decimal = 0
        Dim TotalAdjust As Decimal = 0

        For Each dr_PrjFuel In DT_PrjFuel.Rows
            gallonHr = 0
            TotalAdjust = dr_PrjFuel("CmoResMaFuelRate")

            ' False holds back UpdateEquipFuel's own recalculation, so the project is calculated
            ' once for all fuel rows rather than once per row.
            UpdateEquipFuel(dr_PrjFuel, gallonHr, False)

            'This below should be integers and not decimals.
            dr_PrjFuel("CmoResMaFuelConsTotal") = gallonHr.ToString("n8")
            dr_PrjFuel("CmoResMaFuelTotal") = (gallonHr * TotalAdjust).ToString("n8")
        Next
        CalcPrjMaster(False, "", False)
    End Sub

    Public Sub SetBeforeCalcCost()
        BeforeCalcCost = DR_PrjInfo("PrjMaTotCost")
    End Sub
    ''' <summary>
    ''' Reads the total after a calculation and, if asked, closes the wait form first so the message
    ''' with the cost change is not hidden behind it.
    ''' </summary>
    Public Sub SetAfterCalcCost(Optional ShowDifference As Boolean = True)
        AfterCalcCost = DR_PrjInfo("PrjMaTotCost")
        Dim costDifference As Decimal = AfterCalcCost - BeforeCalcCost
        If ShowDifference = True Then
            StopWaitForm()
            XtraMessageBox.Show("Project Cost change:" & costDifference.ToString("c2"), "Project Cost")
        Else

        End If

    End Sub

    ''' <summary>
    ''' Records the cost before the change, runs the fuel rate calculation on the server, refills
    ''' the cost tables and, when asked, shows the cost difference.
    ''' </summary>
    Public Sub ChangeFuelRate(Optional ShowDifference As Boolean = True)
        SetBeforeCalcCost()

        clsCostModel.ExecuteCalcFuelRate(curProject, WoId)
        FillCostModelTables(False)

        If ShowDifference = True Then
            SetAfterCalcCost(ShowDifference)
        Else

        End If

    End Sub
    Public Sub UpdatePrjFuel()
        UpdateDatatable(DT_PrjFuel, TA_PrjFuel, "")
    End Sub

    ''' <summary>
    ''' Resets totalGallons, reprices each type-200 resource of this fuel type and adds consumption
    ''' × man-hours, so 4 gal/hr over 10 hours adds 40. By default it recalculates the project
    ''' afterwards.
    ''' </summary>
    Private Sub UpdateEquipFuel(ByRef dr_PrjFuel As DataRow, ByRef totalGallons As Decimal, Optional recalcProject As Boolean = True)
        totalGallons = 0 'Reset TotalGallons 
        Dim fuelType As Integer = dr_PrjFuel("CmoResLiFuelId")
        Dim dr_resource As DataRow

        For Each dr_resource In DT_CmoResMa.Select("CmoResLiEqpFuelType=" & fuelType & " AND CmoResMaTy=200")
            UpdateFuelItems(dr_resource, dr_PrjFuel)
            'This below should be integers and not decimals.
            totalGallons += dr_resource("CmoResLiEqpFuelCons") * dr_resource("CmoResManHr")
        Next
        If recalcProject Then
            CalcPrjMaster(False, "", False)
        End If

    End Sub

    ''' <summary>
    ''' Refills pay items, cost items, resources, quantities, fuel, the project, quotes and phases
    ''' without clearing them first.
    ''' </summary>
    Public Sub FillCostTables()
        FillPayItems()
        FillCostItems()
        FillResources()
        FillPrjQuantity()
        FillPrjFuel()
        FillProject()
        FillQuoteItems()
        FillPhases()
    End Sub
    Public Sub FillQuoteItems()
        FillDatatable(dtPrjResourceQuotes, taPrjResourceQuotes, False)
        FillDatatable(dtPrjPayCostQuotes, taPrjPayCostQuotes, False)


    End Sub
    Public Sub FillPhases()
        FillDatatable(dtPhase, taPhase, False)
    End Sub
    Public Sub FillPrjFuel()
        FillDatatable(DT_PrjFuel, TA_PrjFuel, False)
    End Sub
    Public Sub FillPrjQuantity()
        FillDatatable(dtPrjQuantity, taPrjQuantity, False)
    End Sub
    Public Sub FillPayItems()
        FillDatatable(DT_CmoPayMa, TA_CmoPayMa, False)
    End Sub
    Public Sub FillCostItems()
        FillDatatable(DT_CmoCosMa, TA_CmoCosMa, False)
    End Sub
    Public Sub FillResources()
        FillDatatable(DT_CmoResMa, TA_CmoResMa, False)
    End Sub
    ''' <summary>
    ''' For change orders this refills the work-order table too.
    ''' </summary>
    Public Sub FillProject()
        Select Case costModelType
            Case prjType.Projects
                FillDatatable(DT_prjma, TA_prjma, False)
            Case prjType.ChangeOrders
                ' clsWo exists only for change orders, so this case relies on the constructor
                ' having created it.
                FillDatatable(clsWo.dt_Wo, clsWo.ta_Wo, False)
                FillDatatable(DT_prjma, TA_prjma, False)
        End Select
    End Sub
    ''' <summary>
    ''' Refills the project, the cost tables, the RFQ and quote tables, the resource totals, the
    ''' soft-cost tables and fuel. With ClearData the resource, takeoff, cost and pay tables are
    ''' emptied first, child tables before their parents.
    ''' </summary>
    Public Sub FillCostModelTables(Optional ClearData As Boolean = False)
        If ClearData = True Then
            DT_CmoResMa.Clear()
            dt_CmoPayTakIt.Clear()
            DT_CmoCosMa.Clear()
            DT_CmoPayMa.Clear()
        Else

        End If

        FillProject()
        FillPayItems()
        FillCostItems()
        FillResources()

        FillDatatable(dtPrjRfq, taPrjRfq, False)
        FillDatatable(dtPrjRfqCn, taPrjRfqCn, False)
        'Res Total
        FillDatatable(DT_ResTot, TA_ResTot, False)

        FillDatatable(dtPrjRfqAttachments, taPrjRfqAttachments, False)
        FillDatatable(dtPrjRfqTrades, taPrjRfqTrades, False)
        FillDatatable(dtPrjResourceQuotes, taPrjResourceQuotes, False)
        FillDatatable(dtPrjPayCostQuotes, taPrjPayCostQuotes, False)

        FillDatatable(clsProjectSoftCost.dtProjectSoftCost, clsProjectSoftCost.taProjectSoftCost, False)
        FillDatatable(clsProjectSoftCost.dtProjectSoftCostItems, clsProjectSoftCost.taProjectSoftCostItems, False)


        FillPrjFuel()

    End Sub

    ''' <summary>
    ''' Sets defCmoPaySt and the markup fraction. A change order with no target gets 15 saved on its
    ''' work-order row, which gives 0.15. A project target of 20 gives 0.2. Any exception is
    ''' swallowed, and then both fields keep their earlier values.
    ''' </summary>
    Public Sub LoadCostModel()
        Try
            Select Case costModelType
                Case prjType.ChangeOrders
                    defCmoPaySt = 2 'Change Order
                    If IsDBNull(clsWo.dr_wo("PrjMaTarget")) Then
                        clsWo.dr_wo("PrjMaTarget") = 15
                    End If
                    targetMarkup = (clsWo.dr_wo("PrjMaTarget") / 100)
                Case prjType.Projects
                    defCmoPaySt = 1 'Cost Projection
                    If curProject = defTemplate Then
                    Else
                    End If
                    If curProject = defTemplate Then
                    Else
                    End If
                    targetMarkup = (DR_PrjInfo("PrjMaTarget") / 100)
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' An empty cost model, for callers that only need the class, not a project's tables.
    ''' </summary>
    Public Sub New()
    End Sub

    ' frmPrjCmo's RFQ and quote grids save their table as soon as a row is committed or deleted.
    Public Sub dgvRfqMa_RowUpdated(sender As Object, e As RowObjectEventArgs)
        UpdateRfq()
    End Sub
    Public Sub dgvRfqMaCn_RowUpdated(sender As Object, e As RowObjectEventArgs)
        UpdateRfqCn()
    End Sub
    Public Sub dgvRfqMaAtt_RowUpdated(sender As Object, e As RowObjectEventArgs)
        UpdateRfqAttachments()
    End Sub
    Public Sub dgvRfqMaAtt_RowDeleted(sender As Object, e As RowDeletedEventArgs)
        UpdateRfqAttachments()
    End Sub
    Public Sub dgvRfqTdeSel_RowUpdated(sender As Object, e As RowObjectEventArgs)
        UpdateRfqTrades()
    End Sub
    Public Sub dgvQteMa_RowUpdated(sender As Object, e As RowObjectEventArgs)
        UpdateResourceQuotes()
    End Sub
    Public Sub dgvQteMa_RowDeleted(sender As Object, e As RowDeletedEventArgs)
        UpdateResourceQuotes()
    End Sub
    Public Sub dgvQteMaPay_RowUpdated(sender As Object, e As RowObjectEventArgs)
        UpdatePayCostQuotes()
    End Sub
End Class
