Imports CaltaBex

' The estimate calculations of the instance database's procedures (002_Prirolio/db/procedures.sql), called through
' CaltaBex's clsCostModel as the program calls them, on a fresh project each; expected values worked out by hand.
Public Class CostModelProcedureTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each fact, so every test first points the
    ''' program at the test database here and runs Cleanup in Dispose afterwards, even when an
    ''' assertion has failed.
    ''' </summary>
    Public Sub New()
        UseTestDatabase()
    End Sub

    ''' <summary>
    ''' Cleanup runs after every fact. Skipping it would leave that test's projects and rows behind
    ''' for the next one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Cleanup()
    End Sub

    <Fact>
    Public Sub CostQtyChange_HoursFromProductionRate_CrewsPricedPerHour_MaterialFollowsQuantity()
        ' Every fact starts from its own new project, so totals such as PrjMaTotCost count only
        ' the rows that fact creates.
        Dim prj = NewProject()
        ' The pay item has quantity 100 and markup 0. The task's ParentQtyRatio is read against
        ' this quantity: 400 / 100 = 4.
        Dim pay = NewPayItem(prj, 100, 0)
        Dim task = NewTask(pay, 300, qtyPerHour:=50)
        Dim labour = NewResource(task, 100, -1, 2, 40)    ' crew of 2 at 40/h; -1 is how the program's wizard stores True
        Dim equipment = NewResource(task, 200, 1, 1, 100)
        Dim material = NewResource(task, 300, 0, 30, 3)
        ' Its quantity typed in the grid (saved, then the project calculated) to 0.5 per task unit
        Exec("UPDATE cmoresma SET CmoResQty = 150 WHERE CmoResMaId = @p0", material)
        ' Calculating the project turns the typed 150 into a per-unit ratio of 150 / 300 = 0.5.
        ' The later quantity change scales the material from that ratio, so it must run before the
        ' quantity is moved to 400.
        Run(Sub() clsCostModel.ExecuteCalcProjectDetails(prj, 0))
        Exec("UPDATE cmocosma SET CmoCosMaQ1 = @p1 WHERE CmoCosMaId = @p0", task, 400)

        ' The new quantity drives everything that follows. 400 / 50 per hour gives 8 hours. The
        ' labour and equipment counts stay fixed and are priced by the hour, while material scales
        ' with the quantity: 0.5 × 400 = 200.
        Run(Sub() clsCostModel.ExecuteCostQtyChange(task))

        ' 400 at 50/h = 8 h = 1 day; labour 2 x 40 x 8, equipment 1 x 100 x 8, material 200 x 3.
        AssertValues(Row("SELECT * FROM cmocosma WHERE CmoCosMaId = @p0", task),
                     ("CmoCosMaHr", 8), ("CmoCosDay", 1), ("CmoCosQtyDay", 400), ("ParentQtyRatio", 4),
                     ("CmoCosResLab", 640), ("CmoCosResEqp", 800), ("CmoCosResMat", 600), ("CmoCosResTot", 2040),
                     ("CmoCosResLabHr", 16), ("CmoCosMHQty", 0.04D), ("DirectCostTotal", 2040), ("CmoCosTot", 2040), ("CmoCosUp", 5.1D))
        ' Man-hours are the crew times the hours, 2 × 8 = 16. This same figure gives the task's
        ' CmoCosMHQty: 16 / 400 = 0.04.
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoResMaId = @p0", labour), ("CmoResTotal", 640), ("CmoResManHr", 16))
        ' Equipment is priced by the hour like labour, 1 × 100 × 8 = 800, but adds no man-hours.
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoResMaId = @p0", equipment), ("CmoResTotal", 800), ("CmoResManHr", 0))
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoResMaId = @p0", material), ("CmoResQty", 200), ("CmoResTotal", 600))
        ' The pay item's cost and labour hours are rolled up from its one task, which shows that
        ' ExecuteCostQtyChange also updates the parent.
        AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay), ("CmoPayCostTot", 2040), ("CmoPayCostLabHr", 16))
    End Sub

    <Fact>
    Public Sub CalcPayItem_PriceIsActiveTaskCostPlusMarkup_EditedPriceSetsMarkup_LockedPriceStays()
        Dim prj = NewProject()
        ' Quantity 10 and markup 20: the unit cost of 50 becomes a price of 50 × 1.2 = 60.
        Dim pay = NewPayItem(prj, 10, 20)
        Dim active = NewTask(pay, 10)
        ' Costs are written straight onto the task rather than built from resources, so only the
        ' pay-item roll-up is being tested.
        Exec("UPDATE cmocosma SET CmoPayCostLab = 300, CmoPayCostMat = 200, DirectCostTotal = 500, CmoCosResLabHr = 12 WHERE CmoCosMaId = @p0", active)
        Dim excluded = NewTask(pay, 10)
        ' This task's 1000 would double the cost if it were counted. The expected totals of 500
        ' show that a task with CmoPaySt 3 stays out of the roll-up.
        Exec("UPDATE cmocosma SET CmoPaySt = 3, CmoPayCostLab = 1000, DirectCostTotal = 1000 WHERE CmoCosMaId = @p0", excluded)

        Run(Sub() clsCostModel.ExecuteCalcPayItem(pay))
        ' cost 500 / 10 = 50 a unit, +20 % = 60
        AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay),
                     ("CmoPayCostLab", 300), ("CmoPayCostMat", 200), ("CmoPayCostTot", 500), ("CmoPayCostUp", 50), ("CmoPayCostLabHr", 12),
                     ("AllocatedUnitCost", 50), ("MarkupUnitAmount", 10), ("CmoPayUnitBal", 60), ("CmoPayUp", 60), ("CmoPayTot", 600),
                     ("CmoPayCostMargin", 100D / 600D))  ' shown as a percent (p2): a fraction of the price

        ' When the price is edited to 75, the total becomes 75 × 10 = 750. The markup is worked
        ' back from the unit cost: (75 − 50) / 50 = 50 %.
        Exec("UPDATE cmopayma SET CmoPayUp = @p1 WHERE CmoPayId = @p0", pay, 75)
        Run(Sub() clsCostModel.ExecuteCalcPayItemTotalPrice(pay))
        AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay), ("CmoPayTot", 750), ("PayItemMarkupPercent", 50), ("CmoPayUnitBal", 75))

        ' With the price locked, a markup of 10 % still moves the unit balance to 50 × 1.1 = 55.
        ' The price stays at 75 and the total at 750.
        Exec("UPDATE cmopayma SET CmoPayUpLock = 1, PayItemMarkupPercent = @p1 WHERE CmoPayId = @p0", pay, 10)
        Run(Sub() clsCostModel.ExecuteCalcPayItem(pay))
        AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay), ("CmoPayUnitBal", 55), ("CmoPayUp", 75), ("CmoPayTot", 750))
    End Sub

    <Fact>
    Public Sub CalcProjectDetails_SpreadsOverheadOverDirectCost_AddsApprovedChangeOrders()
        ' The target markup applies to the total cost: 10 % of 1200 is the target fee of 120,
        ' giving a target price of 1320.
        Dim prj = NewProject(targetMarkup:=10)
        Dim direct = NewPayItem(prj, 10, 10)
        NewResource(NewTask(direct, 100), 300, 0, 100, 10)                          ' 1000
        ' The overhead item's 200 goes to the other items in proportion to their direct cost. Here
        ' the direct item holds all 1000 of it, so it takes the whole 200.
        NewResource(NewTask(NewPayItem(prj, 1, Nothing, type:=3), 1), 300, 0, 20, 10) ' overhead 200
        NewResource(NewTask(NewPayItem(prj, 1, 0, status:=2), 1), 300, 0, 500, 10)    ' alternate: not in the totals
        ' Exec returns the id of the new row. Setting CorMaDaApp is what separates this change
        ' order from the pending one below.
        Dim approved = Exec("INSERT INTO corma (PrjMaId, CorMaDe, CorMaDaApp) VALUES (@p0, 'Approved', NOW())", prj)
        Dim changePay = NewPayItem(prj, 1, Nothing, type:=2, changeOrder:=approved)
        Dim pending = Exec("INSERT INTO corma (PrjMaId, CorMaDe) VALUES (@p0, 'Pending')", prj)
        ' A pending change order's item carries a price of 300 that must not appear in
        ' PrjMaChgPrice, which stays at the approved 500.
        Exec("UPDATE cmopayma SET CmoPayUp = 300, CmoPayTot = 300 WHERE CmoPayId = @p0", NewPayItem(prj, 1, Nothing, type:=2, changeOrder:=pending))

        ' The change-order item is priced only after the project is calculated. The asserts show
        ' its 500 still reaches the project totals, through ExecuteCalcPayItemTotalPrice alone.
        Run(Sub() clsCostModel.ExecuteCalcProjectDetails(prj, 0))
        Exec("UPDATE cmopayma SET CmoPayUp = 500 WHERE CmoPayId = @p0", changePay)  ' the change order item priced afterwards
        Run(Sub() clsCostModel.ExecuteCalcPayItemTotalPrice(changePay))

        ' overhead 200 on direct 1000 = 20 %: 1000 + 200 = 1200, 120 a unit, +10 % = 132 a unit, 1320
        AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", direct),
                     ("AllocatedOhCost", 200), ("AllocatedUnitCost", 120), ("CmoPayUp", 132), ("CmoPayTot", 1320))
        ' Contract price is the original 1320 plus the approved 500, which is 1820. The fee is
        ' 1820 − 1200 = 620, and the margin is that fee over the contract price.
        AssertValues(Row("SELECT * FROM prjma WHERE PrjMaId = @p0", prj),
                     ("PrjMaDirCost", 1000), ("PrjMaOhCost", 200), ("PrjMaTotCost", 1200), ("PrjMaEstPrice", 1320), ("PrjMaChgPrice", 500),
                     ("PrjMaContPriceOriginal", 1320), ("PrjMaContPrice", 1820), ("PrjMaEstFee", 620), ("PrjMaEstMargin", 620D / 1820D),
                     ("PrjMaTargetFee", 120), ("PrjMaTargetPrice", 1320))
        ' The approved change order totals its one item at 500. That item has no tasks, so it has
        ' no cost, and its margin is 500 / 500 = 1.
        AssertValues(Row("SELECT * FROM corma WHERE CorMaId = @p0", approved), ("CorMaTotal", 500), ("PrjMaContPriceOriginal", 500), ("PrjMaEstMargin", 1))
    End Sub

    <Fact>
    Public Sub CalcCostAccounts_BudgetOfTheAccountsResourcesByType_AndItsTimeEntries()
        Dim prj = NewProject()
        ' The account starts at quantity 0. Its 40 can only come from the linked task, so the
        ' assert shows the quantity was taken over.
        Dim account = Exec("INSERT INTO cmocosacc (PrjMaId, CmoCosAccCode, CmoCosAccQty, CmoCosAccQtySource) VALUES (@p0, '100', 0, 1)", prj)
        Dim pay = NewPayItem(prj, 1, 0)
        ' Linking the pay item to the account, with CmoPayCostSource 1, is what lets its task take
        ' the account.
        Exec("UPDATE cmopayma SET CmoPayCostSource = 1, CmoCosAccId = @p1 WHERE CmoPayId = @p0", pay, account)
        Dim task = NewTask(pay, 40, hours:=10)
        NewResource(task, 100, 1, 2, 30)   ' labour 2 x 30 x 10 = 600, 20 man-hours
        NewResource(task, 300, 0, 40, 5)   ' material 200
        Run(Sub() clsCostModel.ExecuteCalcProjectDetails(prj, 0))
        ' The actuals row gives 8 labour hours costing 240. The account reports these next to the
        ' estimate without changing the estimated figures.
        Track("resourceactual", "ResourceActualUid", Exec("INSERT INTO resourceactual (Project, CostAccount, ResourceType, ResourceQty, ResourceTotal) VALUES (@p0, @p1, 100, 8, 240)", prj, account))

        ' Estimated man-hours per unit are 20 / 40 = 0.5, and the unit cost is 800 / 40 = 20.
        Run(Sub() ExecuteCalcProjectCostAccounts(prj))

        ' the task takes its pay item's account and gives it its quantity (40): 800 a total, 20 a unit
        AssertValues(Row("SELECT * FROM cmocosacc WHERE CmoCosAccId = @p0", account),
                     ("CmoCosAccQty", 40), ("CmoCosAccLabEstCost", 600), ("CmoCosAccMatEstCost", 200), ("CmoCosAccTotEstCost", 800),
                     ("CmoCosAccTotEstUnitCost", 20), ("CmoCosAccLabHrEst", 20), ("CmoCosAccLabEstMhQty", 0.5D),
                     ("CmoCosAccLabActCost", 240), ("CmoCosAccTotActCost", 240), ("CmoCosAccLabHrAct", 8))
    End Sub

    ' Import from Project (modTasks.ImportTasks): the source project's tasks come over open (701), a closed one too.
    <Fact>
    Public Sub ImportProjectTasks_CopiesTheTasksOpen()
        Dim source = NewProject()
        Dim target = NewProject()
        ' The first issue is closed and the second is open. The target must receive both, each as
        ' 701.
        Exec("INSERT INTO issma (PrjMaId, CorMaId, IssMaStId, IssMaDe) VALUES (@p0, 0, 1, 'Closed'), (@p0, 0, 701, 'Open')", source)

        Exec("CALL Prirolio_ImportProjectTasks(@p0, @p1, @p2)", source, target, TestUser)

        ' Both copied rows carry 701, including the one that was closed in the source.
        Assert.Equal({701, 701}, Rows("SELECT IssMaStId FROM issma WHERE PrjMaId = @p0", target).Select(Function(r) CInt(r(0))))
    End Sub

    <Fact>
    Public Sub CalcSoftCosts_PercentOfTheChosenCostBasis_AddsToTaskPayItemAndProjectCost()
        Dim prj = NewProject()
        Dim pay = NewPayItem(prj, 1, 0)
        ' 20 hours with one labourer at 50 gives 1000, which is the labour basis the 10 % soft
        ' cost is taken from.
        Dim task = NewTask(pay, 100, hours:=20)
        NewResource(task, 100, 1, 1, 50)   ' labour 1 x 50 x 20 = 1000
        NewResource(task, 300, 0, 100, 5)  ' material 500
        ' Only the labour basis flag is set, so the 500 of material stays out of the basis and the
        ' amount is 10 % of 1000.
        Dim soft = Exec("INSERT INTO projectsoftcost (ProjectId, ProjectSoftCostDesc, ProjectSoftCostType, ProjectSoftCostCalcType, ProjectSoftCostCalcItem, " &
                        "ProjectSoftCostValue, ProjectSoftCostCalcBasisLabor, ProjectSoftCostCalcBasisEquip, ProjectSoftCostCalcBasisMaterial, " &
                        "ProjectSoftCostCalcBasisSubcontract, ProjectSoftCostCalcBasisOther) VALUES (@p0, 'Labour burden', 1, 4, 1, @p1, 1, 0, 0, 0, 0)", prj, 10)
        ' All five basis flags are set for this cost, yet the expected amounts include none of its
        ' 50. The project's soft cost stays at 100.
        Exec("INSERT INTO projectsoftcost (ProjectId, ProjectSoftCostDesc, ProjectSoftCostType, ProjectSoftCostCalcType, ProjectSoftCostCalcItem, " &
             "ProjectSoftCostValue, ProjectSoftCostCalcBasisLabor, ProjectSoftCostCalcBasisEquip, ProjectSoftCostCalcBasisMaterial, " &
             "ProjectSoftCostCalcBasisSubcontract, ProjectSoftCostCalcBasisOther) VALUES (@p0, 'Lump sum', 1, 2, 1, @p1, 1, 1, 1, 1, 1)", prj, 50)

        Run(Sub() clsCostModel.ExecuteCalcSoftCosts(prj))

        ' 10 % of the labour only: 100
        AssertValues(Row("SELECT * FROM cmocosma WHERE CmoCosMaId = @p0", task),
                     ("SoftCostLab", 100), ("SoftCostMat", 0), ("SoftCostAmount", 100), ("DirectCostTotal", 1500), ("CmoCosTot", 1600))
        ' The soft cost is kept apart from CmoPayCostTot (1500) and added into AllocatedTotalCost.
        ' With quantity 1 and markup 0, that 1600 becomes the unit price.
        AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay),
                     ("PayItemSoftCostAmount", 100), ("CmoPayCostTot", 1500), ("AllocatedTotalCost", 1600), ("CmoPayUp", 1600))
        AssertValues(Row("SELECT * FROM projectsoftcost WHERE ProjectSoftCostId = @p0", soft), ("ProjectSoftCostAmount", 100), ("ProjectSoftCostBasisAmount", 1000))
        ' The project's total cost is the direct 1500 plus the soft 100.
        AssertValues(Row("SELECT * FROM prjma WHERE PrjMaId = @p0", prj), ("PrjSoftCost", 100), ("PrjMaTotCost", 1600))
    End Sub

    <Fact>
    Public Sub QuoteAwardAndUnaward_MoveTheResourceRateAndProjectCost()
        Dim prj = NewProject()
        ' The library rate of 40 is what the resource goes back to after the quote is unawarded.
        Dim libRes = NewLibraryResource(300, 0, 40)
        Dim res = NewResource(NewTask(NewPayItem(prj, 1, 0), 100), 300, 0, 100, 40, libRes)
        Dim rfq = Exec("INSERT INTO rfqma (PrjMaId, CorMaId) VALUES (@p0, 0)", prj)
        ' Each call adds a contact to the one RFQ and a quote line for the library resource: 100
        ' units at the given price, with the total written as price × 100. The function returns
        ' the contact id that award and unaward take.
        Dim quote = Function(price As Decimal)
                        Dim cn = Exec("INSERT INTO rfqmacn (RfqMaId, PrjMaId, CorMaId, RfqQteAward) VALUES (@p0, @p1, 0, 0)", rfq, prj)
                        Exec("INSERT INTO qtema_res (RfqCnId, RfqMaId, PrjMaId, CorMaId, CmoResLiId, QteMaUp, QteMaQty, QteMaTot) VALUES (@p0, @p1, @p2, 0, @p3, @p4, 100, @p4 * 100)",
                             cn, rfq, prj, libRes, price)
                        Return cn
                    End Function
        Dim won = quote(35)
        Dim lost = quote(38)

        ' Awarding the 35 quote reprices the matching resource at 100 × 35 = 3500 and records the
        ' awarded contact on it. The project cost follows.
        Run(Sub() clsCostModel.ExecuteQuoteAwardItem(won))
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoResMaId = @p0", res), ("CmoResRate", 35), ("CmoResTotal", 3500), ("QteAward", 1), ("RfqMaCnId", won))
        AssertValues(Row("SELECT * FROM prjma WHERE PrjMaId = @p0", prj), ("PrjMaTotCost", 3500))
        ' Only the awarded contact and its quote line are flagged. The 38 quote stays at 0.
        Assert.Equal({1, 0}, {won, lost}.Select(Function(cn) CInt(Row("SELECT RfqQteAward FROM rfqmacn WHERE RfqMaCnId = @p0", cn)(0))))
        Assert.Equal({1, 0}, {won, lost}.Select(Function(cn) CInt(Row("SELECT QteAward FROM qtema_res WHERE RfqCnId = @p0", cn)(0))))

        ' Unawarding restores the library rate: 100 × 40 = 4000. It also clears the award flag and
        ' the link to the contact.
        Run(Sub() clsCostModel.ExecuteQuoteUnaward(won))
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoResMaId = @p0", res), ("CmoResRate", 40), ("CmoResTotal", 4000), ("QteAward", 0))
        Assert.True(IsDBNull(Row("SELECT RfqMaCnId FROM cmoresma WHERE CmoResMaId = @p0", res)(0)))
        AssertValues(Row("SELECT * FROM prjma WHERE PrjMaId = @p0", prj), ("PrjMaTotCost", 4000))
        AssertValues(Row("SELECT * FROM rfqmacn WHERE RfqMaCnId = @p0", won), ("RfqQteAward", 0))
    End Sub

    <Fact>
    Public Sub CopyPayItem_CopiesTasksAndResourcesIntoTheTargetAtTheNewQuantity()
        Dim source = NewProject()
        Dim sourcePay = NewPayItem(source, 10, 0)
        ' Quantity 40 at 10 per hour is 4 hours. This matches the hours given, so the copy's 8
        ' hours can only come from rescaling.
        Dim sourceTask = NewTask(sourcePay, 40, qtyPerHour:=10, hours:=4)
        NewResource(sourceTask, 100, 1, 2, 50)
        NewResource(sourceTask, 300, 0, 80, 2)
        Dim target = NewProject()
        NewPayItem(target, 1, 0)  ' item number 10 is taken

        ' The asserts show the copy takes the number "20" and quantity 20, which is twice the
        ' source's 10. The task quantities scale by the same factor.
        Run(Sub() clsCostModel.ExecuteCopyPayItem(sourcePay, target, 0, 10, 20))

        ' twice the quantity: task 80 at 10/h = 8 h; the crew stays 2 (2 x 50 x 8), material doubles (160 x 2)
        Dim copy = Row("SELECT * FROM cmopayma WHERE PrjMaId = @p0 AND CmoPayCopyId = @p1", target, sourcePay)
        Assert.Equal("20", copy("CmoPayNo"))
        ' The cost is 800 of labour plus 320 of material, 1120. Over 20 units at markup 0, that is
        ' 56 a unit.
        AssertValues(copy, ("CmoPayQt", 20), ("CmoPayCostTot", 1120), ("CmoPayUp", 56))
        Dim task = Row("SELECT * FROM cmocosma WHERE CmoPayId = @p0", copy("CmoPayId"))
        AssertValues(task, ("PrjMaId", target), ("CmoCosMaQ1", 80), ("CmoCosMaHr", 8), ("DirectCostTotal", 1120))
        ' Ordering by CmoResMaTy puts labour (100) before material (300), so the two rows can be
        ' read by index.
        Dim resources = Rows("SELECT * FROM cmoresma WHERE CmoCosMaId = @p0 ORDER BY CmoResMaTy", task("CmoCosMaId"))
        Assert.Equal(2, resources.Length)
        AssertValues(resources(0), ("PrjMaId", target), ("CmoResQty", 2), ("CmoResTotal", 800))
        AssertValues(resources(1), ("PrjMaId", target), ("CmoResQty", 160), ("CmoResTotal", 320))
        ' The source task is unchanged: still two resources, with quantities 2 + 80 = 82.
        AssertValues(Row("SELECT COUNT(*) n, SUM(CmoResQty) q FROM cmoresma WHERE CmoCosMaId = @p0", sourceTask), ("n", 2), ("q", 82))
    End Sub

    <Fact>
    Public Sub CreateWorkTaskGroup_ThenImportAndTakeoff_RebuildTasksWithTheirResources()
        Dim labour = NewLibraryResource(100, -1, 30)
        Dim material = NewLibraryResource(300, 0, 4)
        Dim source = NewProject()
        Dim sourcePay = NewPayItem(source, 50, 0)
        Exec("UPDATE cmopayma SET CmoPayDe = 'Pipe run', CmoPayUm = 'LF' WHERE CmoPayId = @p0", sourcePay)
        ' The pay item has 50 units and the task 100, so the group records a ratio of 2 per pay
        ' unit.
        Dim sourceTask = NewTask(sourcePay, 100, qtyPerHour:=25, hours:=4)
        NewResource(sourceTask, 100, -1, 3, 30, labour)
        ' The material typed to 0.5 per task unit; its stored ratio (0.1) is not what the library gets
        Exec("UPDATE cmoresma SET CmoResQty = 50 WHERE CmoResMaId = @p0", NewResource(sourceTask, 300, 0, 10, 4, material))

        ' as modCostDB.CreateWorkTaskGroup calls it (002_Prirolio/src/modCostDB.vb:455-470)
        Dim group As Integer
        ' The session variables and the procedure call have to share one connection. MySQL user
        ' variables live only as long as their session.
        Using cn As New MySqlConnector.MySqlConnection(ConnectionString)
            cn.Open()
            Using userVarCmd As New MySqlConnector.MySqlCommand("SET @app_userid = @userid; SET @app_username = @username;", cn)
                userVarCmd.Parameters.AddWithValue("@userid", modPrirolio.CurUserId)
                userVarCmd.Parameters.AddWithValue("@username", "tester")
                userVarCmd.ExecuteNonQuery()
            End Using
            ' ExecuteScalar returns the new group's id, which everything below reads from.
            Using strCmd As New MySqlConnector.MySqlCommand("Prirolio_CreateWorkTaskGroup", cn) With {.CommandType = CommandType.StoredProcedure}
                strCmd.Parameters.AddWithValue("@p_PayItemId", sourcePay)
                group = Track("worktask_group", "Id", CInt(strCmd.ExecuteScalar()))
            End Using
        End Using
        Track("worktask_group_tasks", "WorkTaskGroupId", group)
        Dim groupTask = Row("SELECT * FROM worktask_group_tasks WHERE WorkTaskGroupId = @p0", group)
        Dim workTask = Track("cmocoslib", "CmoCosLibId", CInt(groupTask("WorkTaskId")))
        Track("worktask_resources", "WorkTaskId", workTask)
        ' The ratio is the task's 100 over the pay item's 50.
        AssertValues(groupTask, ("ParentQtyRatio", 2))
        AssertValues(Row("SELECT * FROM cmocoslib WHERE CmoCosLibId = @p0", workTask), ("CmoCosLibQ1Hr", 25))
        ' The library resources are stored per task unit: the crew of 3 as it stands, and the
        ' material as 50 / 100 = 0.5. Rounding to six places keeps the comparison exact.
        Assert.Equal({3D, 0.5D}, Rows("SELECT ResourceQty FROM worktask_resources WHERE WorkTaskId = @p0 ORDER BY ResourceId", workTask).
                     Select(Function(r) Math.Round(CDec(r(0)), 6)))

        Dim prj = NewProject()
        Dim costModel As New clsCostModel()
        ' The import creates the pay item at quantity 30 and the task at 2 × 30 = 60, which takes
        ' 60 / 25 = 2.4 hours.
        Run(Sub() costModel.ExecuteImportWorkTaskGroup(group, prj, 0, 10, 30))
        Dim pay = Row("SELECT * FROM cmopayma WHERE PrjMaId = @p0", prj)
        Assert.Equal("Pipe run", pay("CmoPayDe"))
        ' The take-off adds a second task from the same work task at the pay item's own 30, which
        ' takes 1.2 hours.
        Run(Sub() clsCostModel.ExecuteCostItemTakeoff(CInt(pay("CmoPayId")), workTask, prj, 0))

        ' imported: 2 per pay unit = 60 at 25/h = 2.4 h; take-off: the pay item's 30 = 1.2 h; crew 3 at 30/h, material 0.5 a unit at 4
        Dim tasks = Rows("SELECT * FROM cmocosma WHERE CmoPayId = @p0 ORDER BY CmoCosMaId", pay("CmoPayId"))
        Assert.Equal(2, tasks.Length)
        ' Each pair is the expected quantity and hours of one task, in the order the tasks were
        ' created.
        For Each t In {(tasks(0), 60D, 2.4D), (tasks(1), 30D, 1.2D)}
            AssertValues(t.Item1, ("CmoCosLibId", workTask), ("CmoCosMaQ1", t.Item2), ("CmoCosMaHr", t.Item3))
            Dim res = Rows("SELECT * FROM cmoresma WHERE CmoCosMaId = @p0 ORDER BY CmoResMaTy", t.Item1("CmoCosMaId"))
            Assert.Equal({labour, material}, res.Select(Function(r) CInt(r("CmoResLiId"))))
            AssertValues(res(0), ("CmoResQty", 3), ("CmoResTotal", 3 * 30 * t.Item3), ("CmoResManHr", 3 * t.Item3))
            AssertValues(res(1), ("CmoResQty", t.Item2 / 2), ("CmoResTotal", t.Item2 / 2 * 4))
        Next
        ' Total cost is (216 + 120) + (108 + 60) = 504. Man-hours are 3 × 2.4 + 3 × 1.2 = 10.8.
        AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay("CmoPayId")), ("CmoPayQt", 30), ("CmoPayCostTot", 504), ("CmoPayCostLabHr", 10.8D))
    End Sub

    ' A work task whose pay item is gone: opening the cost model (StandardModule.OpenCostModel) says it will clean the
    ' project, the task goes, and the cost model opens.
    <Fact>
    Public Sub OpenCostModel_TaskWhosePayItemIsGone_CleansTheProjectAndOpens()
        Dim prj = NewProject()
        NewPayItem(prj, 1, 0)
        Dim gonePay = NewPayItem(prj, 1, 0)
        Dim orphan = NewTask(gonePay, 10)
        ' Deleting the pay item directly leaves its task pointing at a row that no longer exists.
        Exec("DELETE FROM cmopayma WHERE CmoPayId = @p0", gonePay)
        ' The count is taken before opening, so the check below sees only the messages that
        ' opening the cost model added.
        Dim shown = ProgramSession.Messages.Count

        ProgramSession.Ui(Sub() Prirolio.OpenCostModel(prj))
        ProgramSession.Pump()
        ' The form is found by its project, so a cost model left open for another project cannot
        ' be picked up.
        Dim cm = ProgramSession.Ui(Function() Application.OpenForms.OfType(Of Prirolio.frmPrjCmo)().SingleOrDefault(Function(f) f.curProject = prj))
        Try
            Assert.Equal({"Error setting up cost model relations, Prirolio will clean project."}, ProgramSession.Messages.Skip(shown))
            ' Only the pay item that still exists is listed once the orphan task has been removed.
            Assert.Equal(1, ProgramSession.Ui(Function() cm.dgvCmoPayMa.RowCount))
            Assert.Empty(Rows("SELECT * FROM cmocosma WHERE CmoCosMaId = @p0", orphan))
        Finally
            ' The form is closed even when an assertion fails, so it does not remain among the
            ' open forms for later tests.
            If cm IsNot Nothing Then ProgramSession.Ui(Sub() cm.Close())
        End Try
    End Sub
End Class
