Imports DevExpress.XtraEditors
Imports Prirolio

' The cost model jobs as a user runs them: a project's cost model opened from the program, its ribbon
' buttons clicked, the dialogs they show answered; the estimate read back from the instance database.
Public Class CostModelTests
    Implements IDisposable

    Private Shared ReadOnly Dialogs As New Queue(Of (Match As Func(Of Form, Boolean), Answer As Action(Of Form)))
    Private Shared watching As Boolean
    Private Shared answerFailure As Exception
    Private ReadOnly opened As New List(Of frmPrjCmo)

    Public Sub New()
        If Not watching Then
            watching = True
            ProgramSession.Ui(Sub() AddHandler Application.Idle, AddressOf AnswerDialogs)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dialogs.Clear()
        answerFailure = Nothing
        For Each f In opened
            ProgramSession.Ui(Sub() f.Close())
        Next
        Cleanup()
    End Sub

    ' The next shown dialog that matches gets the answer (the program's modal loop keeps running idle handlers).
    Private Shared Sub AnswerDialogs(sender As Object, e As EventArgs)
        If Dialogs.Count = 0 Then Return
        Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.Modal AndAlso Not "answered".Equals(x.Tag) AndAlso Dialogs.Peek().Match(x))
        If f Is Nothing Then Return
        f.Tag = "answered"
        Try
            Dialogs.Dequeue().Answer(f)
        Catch ex As Exception
            If answerFailure Is Nothing Then answerFailure = ex
            f.Close()
        End Try
    End Sub

    ' An input box with this caption answered with the text.
    Private Shared Sub Input(caption As String, text As String)
        Dialogs.Enqueue((Function(f) f.Text = caption, Sub(f)
                                                            f.Controls.OfType(Of BaseEdit)().Single().EditValue = text
                                                            f.AcceptButton.PerformClick()
                                                        End Sub))
    End Sub

    ' A dialog of this type answered, once ready (its Load may pump messages before it has bound its data).
    Private Shared Sub Dialog(Of T As Form)(answer As Action(Of T), Optional ready As Func(Of T, Boolean) = Nothing)
        Dialogs.Enqueue((Function(f) TypeOf f Is T AndAlso (ready Is Nothing OrElse ready(DirectCast(f, T))), Sub(f) answer(DirectCast(f, T))))
    End Sub

    ' A project with a first pay item (unless told otherwise), its cost model opened as every start of the program
    ' opens it (StandardModule.OpenCostModel).
    Private Function Open(prj As Integer, Optional firstPayItem As Boolean = True) As frmPrjCmo
        If firstPayItem Then Exec("UPDATE cmopayma SET CmoPayDe = 'Mobilization', CmoPayUm = 'LS' WHERE CmoPayId = @p0", NewPayItem(prj, 1, 0))
        ProgramSession.Ui(Sub() OpenCostModel(prj))
        Dim costModel = ProgramSession.Ui(Function() Application.OpenForms.OfType(Of frmPrjCmo)().Single(Function(f) f.curProject = prj))
        opened.Add(costModel)
        ProgramSession.Pump()
        Return costModel
    End Function

    ' A ribbon button clicked; the dialogs queued for it must have shown, and no message box (an error) unless asked.
    Private Shared Sub Click(item As DevExpress.XtraBars.BarItem, Optional messages As Integer = 0)
        Dim shown = ProgramSession.Messages.Count
        ProgramSession.Ui(Sub() item.PerformClick())
        ProgramSession.Pump()
        If answerFailure IsNot Nothing Then Throw New Exception("answering a dialog failed", answerFailure)
        Assert.True(Dialogs.Count = 0, item.Caption & ": a dialog did not show; messages: " & String.Join(" | ", ProgramSession.Messages))
        Assert.True(ProgramSession.Messages.Count - shown = messages, item.Caption & ": " & String.Join(" | ", ProgramSession.Messages.Skip(shown)))
    End Sub

    ' An item whose dialog lists rows with check boxes: the row whose field holds the value ticked by a click, then OK.
    Private Shared Sub TickInDialog(Of T As Form)(item As DevExpress.XtraBars.BarItem, view As Func(Of T, DevExpress.XtraGrid.Views.Base.ColumnView),
                                                 field As String, value As Object, ok As Action(Of T))
        ProgramSession.Main.BeginInvoke(Sub() item.PerformClick())
        Dim d = ProgramSession.Find(Of T)()
        Assert.True(d IsNot Nothing, "no " & GetType(T).Name & "; messages: " & String.Join(" | ", ProgramSession.Messages))
        TickRow(view(d), RowInDialog(d, view(d), field, value))
        ProgramSession.Ui(Sub() ok(d))
        ProgramSession.Pump()
    End Sub

    ' Export to Excel writes the clicked grid into the project's Estimate folder and opens the workbook; Find/Replace
    ' replaces the text of a task's Description picked with Layout Options > Multi-Cell Select, on screen and saved.
    <Fact>
    Public Sub ExportToExcel_WritesTheGridIntoTheEstimateFolderAndOpensIt()
        Dim prj = NewProject()
        Dim cm = Open(prj)
        Dim dir = CaltaBex.modPrirolio.defDirectory & prj
        Dim log = IO.Path.Combine(IO.Path.GetTempPath(), "cm16-" & Guid.NewGuid().ToString("N") & ".log")
        Environment.SetEnvironmentVariable("PRIROLIO_OPEN_LOG", log)
        Try
            Exec("DELETE FROM cmopayma WHERE CmoPayId = @p0", NewPayItem(prj, 0, 0) + 0 * NewPayItem(prj, 0, 0))
            Exec("DELETE FROM cmopayma WHERE PrjMaId = @p0 AND CmoPayQt = 0", prj)
            ClickCell(cm.dgvCmoPayMa, 0, "CmoPayDe")
            Click(cm.btnExportToExcel)
            Dim book = IO.Directory.GetFiles(IO.Path.Combine(dir, "Estimate"), "*_" & prj & "_PayItems_*.xlsx").Single()
            ProgramSession.Pump(1000)
            Assert.Equal({book}, IO.File.ReadAllLines(log))
            Exec("UPDATE cmocosma SET CmoCosMaDe = 'Excavation haul' WHERE CmoCosMaId = @p0", NewTask(CInt(Row("SELECT CmoPayId FROM cmopayma WHERE PrjMaId = @p0", prj)(0)), 1))
            Click(cm.btnRefreshData)
            ClickCell(cm.dgvCmoCosMa, 0, "CmoCosMaDe")
            ProgramSession.Ui(Sub() ProgramSession.Main.RibbonControl1.Items.Cast(Of DevExpress.XtraBars.BarItem)().Single(Function(i) i.Caption = "Multi-Cell Select").PerformClick())
            ClickCell(cm.dgvCmoCosMa, 0, "CmoCosMaDe")
            Input("Find and Replace", "Excavation")
            Input("Find and Replace", "Digging")
            Click(cm.btnFindReplace)
            Assert.Equal("Digging haul", ProgramSession.Ui(Function() cm.dgvCmoCosMa.GetRowCellValue(0, "CmoCosMaDe")))
            Assert.Equal("Digging haul", Row("SELECT CmoCosMaDe FROM cmocosma WHERE PrjMaId = @p0", prj)(0))
        Finally
            If IO.Directory.Exists(dir) Then IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ' A pay item and a work task under it; the quantity typed in the pay item grid reaches the task, and the units
    ' an hour typed in the task's row give its hours (each grid's change handler posts the row once); man-hours a
    ' unit, shown with the Column Chooser, typed on the new task (no crew yet) clear its hours without an error.
    <Fact>
    Public Sub AddPayItem_AddTask_QuantityFlowsToTheTask()
        Dim prj = NewProject()
        Dim cm = Open(prj)

        Input("Pay Item", "Trench run")
        Click(cm.btnAddPayItem)
        Dim pay = Row("SELECT * FROM cmopayma WHERE PrjMaId = @p0 AND CmoPayDe = 'Trench run'", prj)
        Assert.True(CInt(pay("CmoPayNo")) > 10, "the next number after the project's 10")

        Input("New Work Task", "Dig trench")
        Click(cm.btnCmoAddCostItem)
        Dim task = Row("SELECT * FROM cmocosma WHERE CmoPayId = @p0", pay("CmoPayId"))
        Assert.Equal("Dig trench", task("CmoCosMaDe"))

        TypeCell(cm.dgvCmoPayMa, ProgramSession.Ui(Function() cm.dgvCmoPayMa.LocateByValue("CmoPayId", pay("CmoPayId"))), "CmoPayQt", "40")
        Click(cm.btnCalcProject)
        AssertValues(Row("SELECT * FROM cmocosma WHERE CmoCosMaId = @p0", task("CmoCosMaId")), ("CmoCosMaQ1", 40))
        TypeCell(cm.dgvCmoCosMa, ProgramSession.Ui(Function() cm.dgvCmoCosMa.LocateByValue("CmoCosMaId", task("CmoCosMaId"))), "CmoCosQtyHr", "8")
        AssertValues(Row("SELECT * FROM cmocosma WHERE CmoCosMaId = @p0", task("CmoCosMaId")), ("CmoCosQtyHr", 8), ("CmoCosMaHr", 5))

        ProgramSession.Ui(Sub() ProgramSession.Main.RibbonControl1.SelectedPage = ProgramSession.Main.rpgAppearance)
        ClickItem(ProgramSession.Main.btnColumnChooser)
        Dim chooser = ProgramSession.Ui(Function() Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible AndAlso f.Text = "Customization"))
        Dim columns = ProgramSession.Ui(Function() chooser.Controls.OfType(Of CheckedListBox)().Single())
        Dim item = ProgramSession.Ui(Function()
                                         columns.TopIndex = columns.Items.IndexOf("Man-hours/Unit")   ' scrolled into sight
                                         Return columns.GetItemRectangle(columns.TopIndex)
                                     End Function)
        UserInput.Click(columns, New Point(item.X + item.Width \ 2, item.Y + item.Height \ 2))
        ProgramSession.Ui(Sub() chooser.Close())
        Dim shown = ProgramSession.Messages.Count
        Dim h = ProgramSession.Ui(Function() cm.dgvCmoCosMa.LocateByValue("CmoCosMaId", task("CmoCosMaId")))
        ClickCell(cm.dgvCmoCosMa, h, "CmoCosMaDe")
        Key("End")   ' the row's last cell, the column just shown, scrolled into sight
        TypeCell(cm.dgvCmoCosMa, h, "CmoCosMHQty", "0.5")
        Assert.Empty(ProgramSession.Messages.Skip(shown))
        AssertValues(Row("SELECT * FROM cmocosma WHERE CmoCosMaId = @p0", task("CmoCosMaId")), ("CmoCosLabCount", 0), ("CmoCosMaHr", 0))
    End Sub

    ' On a new project: the cost model of a project without pay items opens, and its first pay item is added.
    <Fact>
    Public Sub EmptyProject_OpensCostModel_AddsTheFirstPayItem()
        Dim prj = NewProject()
        Dim cm = Open(prj, firstPayItem:=False)
        Input("Pay Item", "Site clearing")
        Click(cm.btnAddPayItem)
        Assert.Equal("Site clearing", Row("SELECT CmoPayDe FROM cmopayma WHERE PrjMaId = @p0", prj)(0))
    End Sub

    ' Calc Project prices the estimate from its resources: cost 500 on 10 units, +20 % = 60 a unit; the totals
    ' the form shows follow (the header's Total Price; margins as fractions, shown as percents).
    <Fact>
    Public Sub CalcProject_PricesPayItemsAndProjectTotals()
        Dim prj = NewProject()
        Dim pay = NewPayItem(prj, 10, 20)
        NewResource(NewTask(pay, 100), 300, 0, 50, 10)
        Dim cm = Open(prj)

        Click(cm.btnCalcProject)

        AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay), ("CmoPayCostTot", 500), ("CmoPayUp", 60), ("CmoPayTot", 600), ("CmoPayCostMargin", 100D / 600D))
        AssertValues(Row("SELECT * FROM prjma WHERE PrjMaId = @p0", prj), ("PrjMaTotCost", 500), ("PrjMaEstPrice", 600), ("PrjMaEstMargin", 100D / 600D))
        Assert.Equal(600D, ProgramSession.Ui(Function() CDec(cm.dgvProject.GetRowCellValue(0, "PrjMaContPriceOriginal"))))
        Assert.Equal(600D, ProgramSession.Ui(Function() CDec(cm.clsCostModel.DR_PrjInfo("PrjMaEstPrice"))))
        Dim h = ProgramSession.Ui(Function() cm.dgvCmoPayMa.LocateByValue("CmoPayId", pay))
        Assert.Equal(600D, ProgramSession.Ui(Function() CDec(cm.dgvCmoPayMa.GetRowCellValue(h, "CmoPayTot"))))
    End Sub

    ' The project's cost codes opened from the cost model, a code imported from the library (ticked in its
    ' dialog); Calc Budget hands the pay item's code down to its tasks and resources and sums the coded task
    ' quantities and resource costs into the code's budget.
    <Fact>
    Public Sub CostCodes_CalcBudget_AssignsCodesAndSumsQuantities()
        Dim prj = NewProject()
        Dim libCode = Track("cmocosacclib", "CmoCosAccLibId", Exec("INSERT INTO cmocosacclib (CmoCosAccLibCode, CmoCosAccLibDesc, CmoCosAccLibUm, CmoCosAccQtySource) VALUES ('02-100', 'Earthwork', 'CY', 1)"))
        Dim pay = NewPayItem(prj, 10, 0)
        Dim task = NewTask(pay, 120)
        Dim res = NewResource(task, 300, 0, 60, 2)
        Dim cm = Open(prj)
        Click(cm.btnCalcProject)

        Click(cm.btnAccountCodes)
        Dim codes = ProgramSession.Find(Of frmPrjCosAcc)()
        Assert.NotNull(codes)
        Dim printed As Form = Nothing
        Try
            TickInDialog(Of frmCostAccLibrary)(codes.btnImport, Function(d) d.dgvCostAccLib, "CmoCosAccLibId", libCode, Sub(d) d.btnOK.PerformClick())
            Dim code = CInt(Row("SELECT CmoCosAccId FROM cmocosacc WHERE PrjMaId = @p0 AND CmoCosAccLibId = @p1", prj, libCode)(0))
            Exec("UPDATE cmopayma SET CmoCosAccId = @p1 WHERE CmoPayId = @p0", pay, code)
            Click(codes.btnCalcAccounts)
            Assert.Equal(code, CInt(Row("SELECT CmoCosAccId FROM cmocosma WHERE CmoCosMaId = @p0", task)(0)))
            Assert.Equal(code, CInt(Row("SELECT CmoCosAccId FROM cmoresma WHERE CmoResMaId = @p0", res)(0)))
            AssertValues(Row("SELECT * FROM cmocosacc WHERE CmoCosAccId = @p0", code), ("CmoCosAccQty", 120), ("CmoCosAccMatEstCost", 120), ("CmoCosAccTotEstCost", 120), ("CmoCosAccTotEstUnitCost", 1))
            ' Print-Export Grid previews the codes as printed (landscape, set by the screen's PrintInitialize)
            Click(codes.btnPrintGrid)
            printed = ProgramSession.Ui(Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(
                Function(f) f.Controls.OfType(Of TextBox)().Any(Function(t) t.Text.Contains("02-100"))))
            Assert.NotNull(printed)
        Finally
            ProgramSession.Ui(Sub()
                                  printed?.Close()
                                  codes.Close()
                              End Sub)
        End Try
    End Sub

    ' Create Import Template writes the two pay items, in the pay item grid's layout, into an xlsx in the project
    ' folder; Import From Template reads it back as two new pay items, each once in the grid (the ids the database
    ' gives them are past the ones the table proposed).
    <Fact>
    Public Sub CreateImportTemplate_WritesThePayItemsIntoAnXlsx_ImportAddsThemBack()
        Dim prj = NewProject()
        Exec("UPDATE cmopayma SET CmoPayNo = 20, CmoPayDe = 'Curb' WHERE CmoPayId = @p0", NewPayItem(prj, 200, 0.1D))
        Dim cm = Open(prj)
        Dim folder = ProgramSession.Ui(Function() cm.clsCostModel.prjDirectory).Replace("\", "/")
        ProgramSession.Answers.Enqueue(DialogResult.No)   ' "Do you want to open file?"
        Click(cm.btnCreateTakeoffTemplate, messages:=1)
        Dim files = IO.Directory.GetFiles(folder, "Pay Items Template - *.xlsx", IO.SearchOption.AllDirectories)
        Try
            Assert.Single(files)
            Exec("DELETE FROM cmopayma WHERE CmoPayId IN (@p0, @p1)", NewPayItem(prj, 0, 0), NewPayItem(prj, 0, 0))
            ClickCell(cm.dgvCmoPayMa, 0, "CmoPayDe")
            Click(cm.btnImportTakeoffTemplate)
            Assert.Equal({"Curb 200", "Curb 200", "Mobilization 1", "Mobilization 1"},
                         Rows("SELECT CONCAT(CmoPayDe, ' ', ROUND(CmoPayQt)) FROM cmopayma WHERE PrjMaId = @p0 ORDER BY 1", prj).Select(Function(r) CStr(r(0))))
            Assert.Equal(4, ProgramSession.Ui(Function() cm.dgvCmoPayMa.RowCount))
        Finally
            For Each f In files
                IO.File.Delete(f)
            Next
        End Try
    End Sub

    ' Pay Item Resource Hours previews each pay item's labor hours; asked, it exports the report into the
    ' project's Estimate folder.
    <Fact>
    Public Sub PayItemResourceHours_PreviewedThenExportedIntoTheEstimateFolder()
        Dim prj = NewProject()
        Dim pay = NewPayItem(prj, 200, 0)
        Exec("UPDATE cmopayma SET CmoPayNo = 20, CmoPayDe = 'Curb', CmoPayUm = 'EA' WHERE CmoPayId = @p0", pay)
        NewResource(NewTask(pay, 200, 20, 10), 100, 1, 1, 50)
        Dim cm = Open(prj)
        Click(cm.btnCalcProject)
        Dim dir = CaltaBex.modPrirolio.defDirectory & prj
        Dim preview = ""
        Dialogs.Enqueue((Function(f) f.Controls.OfType(Of TextBox)().Any(), Sub(f)
                                                                                 preview = f.Controls.OfType(Of TextBox)().First().Text
                                                                                 f.Close()
                                                                             End Sub))
        ProgramSession.Answers.Enqueue(DialogResult.Yes)   ' "Do you want To export report To Project Directory?"
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "Estimate"))   ' made with the project ("Project Folders")
        Try
            Click(cm.btnPayItemResHours, messages:=1)
            Assert.Matches("20 Curb +200\.00 +EA +10\.00", preview)
            Assert.Contains("Pay Item Hours", IO.File.ReadAllText(IO.Directory.GetFiles(IO.Path.Combine(dir, "Estimate"), prj & "_*.pdf").Single()))
        Finally
            If IO.Directory.Exists(dir) Then IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ' Deleting a work task (its row chosen in the task grid, the question answered Yes) deletes its
    ' resources with it and reprices the pay item from the task that is left.
    <Fact>
    Public Sub DeleteWorkTask_TakesItsResources_RepricesThePayItem()
        Dim prj = NewProject()
        Dim pay = NewPayItem(prj, 1, 0)
        Dim kept = NewTask(pay, 10)
        NewResource(kept, 300, 0, 10, 3)
        Dim gone = NewTask(pay, 10)
        NewResource(gone, 300, 0, 10, 7)
        Exec("UPDATE cmocosma SET CmoCosMaDe = IF(CmoCosMaId = @p1, 'Haul off', 'Backfill') WHERE CmoPayId = @p0", pay, gone)
        Dim cm = Open(prj)
        ProgramSession.Ui(Sub()
                              cm.dgvCmoPayMa.FocusedRowHandle = cm.dgvCmoPayMa.LocateByValue("CmoPayId", pay)
                              cm.grcPrjCmo.FocusedView = cm.dgvCmoCosMa
                          End Sub)
        ProgramSession.Pump()
        ProgramSession.Ui(Sub() cm.dgvCmoCosMa.FocusedRowHandle = cm.dgvCmoCosMa.LocateByValue("CmoCosMaId", gone))

        ProgramSession.Answers.Enqueue(DialogResult.Yes)
        Click(cm.btnRowDelete, messages:=1)
        Assert.Equal("Delete Work Task: Haul off?", ProgramSession.Messages.Last())

        Assert.Empty(Rows("SELECT * FROM cmocosma WHERE CmoCosMaId = @p0", gone))
        Assert.Empty(Rows("SELECT * FROM cmoresma WHERE CmoCosMaId = @p0", gone))
        Assert.Single(Rows("SELECT * FROM cmoresma WHERE CmoCosMaId = @p0", kept))
        AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay), ("CmoPayCostTot", 30))
    End Sub

    ' Add Resources on a work task: the library resource ticked in the dialog becomes a resource of the task.
    <Fact>
    Public Sub AddResources_TickedInTheLibrary_AddsThemToTheTask()
        Dim prj = NewProject()
        Dim pay = NewPayItem(prj, 1, 0)
        Dim task = NewTask(pay, 10)
        Exec("UPDATE cmocosma SET CmoCosMaDe = 'Pour slab', CmoCosMaQ1Um = 'SF' WHERE CmoCosMaId = @p0", task)
        Dim libRes = NewLibraryResource(1, 0, 25)
        Dim cm = Open(prj)
        ClickCell(cm.dgvCmoPayMa, ProgramSession.Ui(Function() cm.dgvCmoPayMa.LocateByValue("CmoPayId", pay)), "CmoPayDe")
        ClickCell(cm.dgvCmoCosMa, ProgramSession.Ui(Function() cm.dgvCmoCosMa.LocateByValue("CmoCosMaId", task)), "CmoCosMaDe")

        TickInDialog(Of diaSelectResources)(cm.btnResAddResource, Function(d) d.dgvSelectResources, "CmoResLiUi", libRes, Sub(d) d.btnOK.PerformClick())
        Assert.Single(Rows("SELECT * FROM cmoresma WHERE CmoCosMaId = @p0 AND CmoResLiId = @p1", task, libRes))
    End Sub

    ' A soft cost taken from the library (Import Soft Cost) is priced at once: 10 % of the labour, added to the
    ' task, the pay item and the project cost.
    <Fact>
    Public Sub ImportSoftCost_FromLibrary_AddsItsShareToTheEstimate()
        Dim libSoft = Track("projectsoftcostlibrary", "ProjectSoftCostLibId", Exec(
            "INSERT INTO projectsoftcostlibrary (ProjectSoftCostDesc, ProjectSoftCostType, ProjectSoftCostCalcType, ProjectSoftCostCalcItem, ProjectSoftCostValue, " &
            "ProjectSoftCostCalcBasisLabor, ProjectSoftCostCalcBasisEquip, ProjectSoftCostCalcBasisMaterial, ProjectSoftCostCalcBasisSubcontract, " &
            "ProjectSoftCostCalcBasisOther) VALUES (@p0, 1, 4, 1, 10, 1, 0, 0, 0, 0)", "Labour burden " & Guid.NewGuid().ToString("N")))
        Dim prj = NewProject()
        Dim pay = NewPayItem(prj, 1, 0)
        Dim task = NewTask(pay, 100, hours:=20)
        NewResource(task, 100, 1, 1, 50)   ' labour 1 x 50 x 20 = 1000
        NewResource(task, 300, 0, 100, 5)  ' material 500
        Dim cm = Open(prj)

        TickInDialog(Of frmProjectSoftCostLibrary)(cm.btnImportSoftCost, Function(d) d.dgvProjectSoftCostLibrary, "ProjectSoftCostLibId", libSoft, Sub(d) d.btnOkDialog.PerformClick())

        Dim soft = Row("SELECT * FROM projectsoftcost WHERE ProjectId = @p0", prj)
        Assert.StartsWith("Labour burden", CStr(soft("ProjectSoftCostDesc")))
        AssertValues(soft, ("ProjectSoftCostAmount", 100))
        AssertValues(Row("SELECT * FROM cmocosma WHERE CmoCosMaId = @p0", task), ("SoftCostAmount", 100), ("CmoCosTot", 1600))
        AssertValues(Row("SELECT * FROM prjma WHERE PrjMaId = @p0", prj), ("PrjSoftCost", 100), ("PrjMaTotCost", 1600))
    End Sub

    ' Resource Pricing ▸ Materials lists each library material the project uses once; a new rate entered there
    ' goes to every use of it in the project and reprices the estimate. A fuel rate typed in Project Fuel is saved (its
    ' change handler posts the row once and reprices).
    <Fact>
    Public Sub ResourcePricing_NewMaterialRate_RepricesEveryUse()
        Dim material = NewLibraryResource(300, 0, 4)
        Dim prj = NewProject()
        Dim pay = NewPayItem(prj, 1, 0)
        Dim first = NewResource(NewTask(pay, 10), 300, 0, 50, 4, material)
        Dim second = NewResource(NewTask(pay, 10), 300, 0, 30, 4, material)
        Dim cm = Open(prj)

        Dim listed = 0
        Dialog(Of diaResourceRates)(Sub(d)
                                        Dim h = d.dgvResourceRates.LocateByValue("CmoResLiId", material)
                                        listed = d.dgvResourceRates.RowCount
                                        d.dgvResourceRates.FocusedRowHandle = h
                                        d.dgvResourceRates.SetRowCellValue(h, "NewRate", 5)
                                        d.btnSaveAndClose.PerformClick()
                                    End Sub)
        Click(cm.btnMaterials)

        Assert.Equal(1, listed)
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoResMaId = @p0", first), ("CmoResRate", 5), ("CmoResTotal", 250))
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoResMaId = @p0", second), ("CmoResRate", 5), ("CmoResTotal", 150))
        AssertValues(Row("SELECT * FROM prjma WHERE PrjMaId = @p0", prj), ("PrjMaTotCost", 400))

        ProgramSession.Main.BeginInvoke(Sub() cm.btnProjectFuel.PerformClick())
        Dim fuel = ProgramSession.Find(Of diaProjectFuel)()
        Dim shown = ProgramSession.Messages.Count
        TypeCell(fuel.dgvPrjFuel, 0, "CmoResMaFuelRate", "3.9")
        Dim fuelId = ProgramSession.Ui(Function() fuel.dgvPrjFuel.GetRowCellValue(0, "CmoResMaFuelId"))
        AssertValues(Row("SELECT * FROM cmoresmafuel WHERE CmoResMaFuelId = @p0", fuelId), ("CmoResMaFuelRate", 3.9D))
        Assert.Single(ProgramSession.Messages.Skip(shown), Function(m) m.StartsWith("Project Cost change"))
        ProgramSession.Ui(Sub() fuel.btnSaveAndClose.PerformClick())
    End Sub

    ' Resource Pricing lists a material once per rate and vendor: a new rate typed on one row reaches only the uses
    ' that row lists, not the other vendor's at the same rate, nor those the row below it lists at the new rate; with
    ' no new note typed, a use keeps its note.
    <Fact>
    Public Sub ResourcePricing_NewRateOnOneRow_LeavesTheOtherRowsUses()
        Dim material = NewLibraryResource(300, 0, 4)
        Dim prj = NewProject()
        Dim pay = NewPayItem(prj, 1, 0)
        Dim uses = {(4D, 1), (4D, 2), (5D, 1)}.Select(Function(u)
                                                          Dim r = NewResource(NewTask(pay, 10), 300, 0, 10, u.Item1, material)
                                                          Exec("UPDATE cmoresma SET VendorId = @p1 WHERE CmoResMaId = @p0", r, u.Item2)
                                                          Return r
                                                      End Function).ToArray()
        Exec("UPDATE cmoresma SET CmoResMaNotes = 'Quoted by phone' WHERE CmoResMaId = @p0", uses(1))
        Dim cm = Open(prj)

        Dialog(Of diaResourceRates)(Sub(d)
                                        Dim v = d.dgvResourceRates
                                        For h = 0 To v.RowCount - 1
                                            If CDec(v.GetRowCellValue(h, "CurrentRate")) = 4D AndAlso CInt(v.GetRowCellValue(h, "Vendor")) = 1 Then v.SetRowCellValue(h, "NewRate", 5)
                                            If CDec(v.GetRowCellValue(h, "CurrentRate")) = 5D Then v.SetRowCellValue(h, "NewRate", 6)
                                        Next
                                        d.btnSaveAndClose.PerformClick()
                                    End Sub)
        Click(cm.btnMaterials)

        Assert.Equal({5D, 4D, 6D}, uses.Select(Function(r) Math.Round(CDec(Row("SELECT CmoResRate FROM cmoresma WHERE CmoResMaId = @p0", r)(0)), 4)))
        Assert.Equal("Quoted by phone", Row("SELECT CmoResMaNotes FROM cmoresma WHERE CmoResMaId = @p0", uses(1))(0))
    End Sub

    ' Move on one of a pay item's two work tasks, the pay items not kept, the other pay item picked in the dialog: the
    ' task goes to it, and the pay item it left stays with its other task.
    <Fact>
    Public Sub MoveWorkTask_PayItemsNotKept_TheOtherTaskStaysUnderItsPayItem()
        Dim prj = NewProject()
        Dim source = NewPayItem(prj, 10, 0)
        Dim target = NewPayItem(prj, 5, 0)
        Exec("UPDATE cmopayma SET CmoPayDe = 'Trench', CmoPayUpLock = 0 WHERE CmoPayId = @p0", source)
        Exec("UPDATE cmopayma SET CmoPayDe = CONCAT('Backfill ', PrjMaId), CmoPayUpLock = 0 WHERE CmoPayId = @p0", target)
        Dim moved = NewTask(source, 10)
        Dim other = NewTask(source, 10)
        Dim cm = Open(prj, firstPayItem:=False)
        ClickCell(cm.dgvCmoPayMa, ProgramSession.Ui(Function() cm.dgvCmoPayMa.LocateByValue("CmoPayId", source)), "CmoPayDe")
        ClickCell(cm.dgvCmoCosMa, ProgramSession.Ui(Function() cm.dgvCmoCosMa.LocateByValue("CmoCosMaId", moved)), "CmoCosMaQ1")

        ProgramSession.Answers.Enqueue(DialogResult.No)   ' "Do you want to keep Pay Items?"
        ProgramSession.Main.BeginInvoke(Sub() cm.btnCosMove.PerformClick())
        Dim d = ProgramSession.Find(Of frmPayHist)()
        Assert.True(d IsNot Nothing, "no pay item dialog; messages: " & String.Join(" | ", ProgramSession.Messages))
        UserInput.Click(d.txtDescription)
        Type("Backfill " & prj)
        UserInput.Click(d.btnLoadPayItems)
        ClickCell(d.dgvPayItemHist, RowInDialog(d, d.dgvPayItemHist, "CmoPayId", target), "CmoPayDe")
        ProgramSession.Ui(Sub() d.btnOk1.PerformClick())
        ProgramSession.Pump(1000)

        Assert.Equal({target}, Rows("SELECT CmoPayId FROM cmocosma WHERE CmoCosMaId = @p0", moved).Select(Function(r) CInt(r(0))))
        Assert.Equal({source}, Rows("SELECT CmoPayId FROM cmocosma WHERE CmoCosMaId = @p0", other).Select(Function(r) CInt(r(0))))
    End Sub

    ' Work Task Takeoff: a trade chosen, a quantity typed against one of its library work tasks; the task comes
    ' into the pay item with its library crew and material, priced.
    <Fact>
    Public Sub WorkTaskTakeoff_FromTradeLibrary_AddsThePricedTask()
        Dim trade = CInt(Row("SELECT TdeId FROM trade WHERE TdeCode = '31'")(0))   ' the seeded Earthwork (the program keeps trades loaded)
        Dim workTask = Track("cmocoslib", "CmoCosLibId", Exec("INSERT INTO cmocoslib (CmoCosLibDe, CmoCosLibUm, CmoCosLibQ1Hr, CmoCosLibTde, Active) VALUES ('Lay pipe', 'LF', 25, @p0, 1)", trade))
        Dim labour = NewLibraryResource(100, -1, 30)
        Dim material = NewLibraryResource(300, 0, 4)
        Track("worktask_resources", "WorkTaskId", workTask)
        Exec("INSERT INTO worktask_resources (WorkTaskId, ResourceId, ResourceQty) VALUES (@p0, @p1, 2), (@p0, @p2, 0.5)", workTask, labour, material)
        Dim prj = NewProject()
        Dim pay = NewPayItem(prj, 30, 0)
        Dim cm = Open(prj)
        ProgramSession.Ui(Sub() cm.dgvCmoPayMa.FocusedRowHandle = cm.dgvCmoPayMa.LocateByValue("CmoPayId", pay))

        Dialog(Of frmTdeSetup)(Sub(d)
                                   d.tlsTrades.FocusedNode = AllNodes(d.tlsTrades.Nodes).Single(Function(n) trade.Equals(n.GetValue("TdeId")))
                                   d.btnDiaOK.PerformClick()
                               End Sub, Function(d) d.tlsTrades.DataSource IsNot Nothing)
        Dialog(Of diaWorkTaskTakeoff)(Sub(d)
                                          Dim h = d.dgvTakeoffTemplate.LocateByValue("CmoCosLibId", workTask)
                                          d.dgvTakeoffTemplate.FocusedRowHandle = h
                                          d.dgvTakeoffTemplate.SetRowCellValue(h, "TakeoffQty", 50)
                                          d.btnAddToPayItem.PerformClick()
                                      End Sub, Function(d) d.grcTakeoffTemplate.DataSource IsNot Nothing)
        Click(cm.btnCostItemTakeoff)

        ' 50 LF at 25 an hour = 2 h; crew 2 x 30 x 2 = 120; material 25 x 4 = 100
        Dim task = Row("SELECT * FROM cmocosma WHERE CmoPayId = @p0", pay)
        AssertValues(task, ("CmoCosLibId", workTask), ("CmoCosMaQ1", 50), ("CmoCosMaHr", 2))
        Assert.Equal({labour, material}, Rows("SELECT CmoResLiId FROM cmoresma WHERE CmoCosMaId = @p0 ORDER BY CmoResMaTy", task("CmoCosMaId")).Select(Function(r) CInt(r(0))))
        AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay), ("CmoPayCostTot", 220))
    End Sub

    Private Shared Iterator Function AllNodes(nodes As IEnumerable) As IEnumerable(Of DevExpress.XtraTreeList.Nodes.TreeListNode)
        For Each n As DevExpress.XtraTreeList.Nodes.TreeListNode In nodes
            Yield n
            For Each c In AllNodes(n.Nodes)
                Yield c
            Next
        Next
    End Function

    ' A pay item copied in one project's cost model and pasted into another's comes over with its tasks and
    ' resources, renumbered after the target's items and priced.
    <Fact>
    Public Sub CopyPayItem_PasteIntoAnotherProject_CopiesTasksAndResources()
        Dim source = NewProject()
        Dim pay = NewPayItem(source, 10, 0)
        Exec("UPDATE cmopayma SET CmoPayDe = 'Curb and gutter', CmoPayUm = 'LF' WHERE CmoPayId = @p0", pay)
        NewResource(NewTask(pay, 40), 300, 0, 80, 2)
        Dim target = NewProject()
        Dim from = Open(source)
        ProgramSession.Ui(Sub()
                              from.grcPrjCmo.FocusedView = from.dgvCmoPayMa
                              from.dgvCmoPayMa.FocusedRowHandle = from.dgvCmoPayMa.LocateByValue("CmoPayId", pay)
                          End Sub)
        Click(from.btnCosCopy)
        Dim into = Open(target)

        Click(into.btnCosPaste)

        Dim copy = Row("SELECT * FROM cmopayma WHERE PrjMaId = @p0 AND CmoPayCopyId = @p1", target, pay)
        Assert.Equal("Curb and gutter", copy("CmoPayDe"))
        Assert.True(CInt(copy("CmoPayNo")) > 10, "numbered after the target's item 10")
        Dim task = Row("SELECT * FROM cmocosma WHERE CmoPayId = @p0", copy("CmoPayId"))
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoCosMaId = @p0", task("CmoCosMaId")), ("CmoResQty", 80), ("CmoResTotal", 160))
        AssertValues(copy, ("CmoPayCostTot", 160))
        Assert.True(ProgramSession.Ui(Function() into.dgvCmoPayMa.LocateByValue("CmoPayId", copy("CmoPayId")) >= 0), "the copy shows in the target's grid")
    End Sub

    ' A work task sent to the cost database (Update Cost DB on the clicked task) becomes a library task with its
    ' production and resources; once the library task changes, Update Cost DB Work Tasks brings the change back.
    <Fact>
    Public Sub WorkTask_SentToCostDb_ThenUpdatedFromIt()
        Dim prj = NewProject()
        Dim pay = NewPayItem(prj, 50, 0)
        Dim task = NewTask(pay, 50, qtyPerHour:=10, hours:=5)
        Exec("UPDATE cmocosma SET CmoCosMaDe = 'Place base', CmoCosMaQ1Um = 'CY', TdeId = 2 WHERE CmoCosMaId = @p0", task)
        Dim material = NewLibraryResource(300, 0, 4)
        NewResource(task, 300, 0, 50, 4, material)
        Dim cm = Open(prj, firstPayItem:=False)
        ClickCell(cm.dgvCmoPayMa, ProgramSession.Ui(Function() cm.dgvCmoPayMa.LocateByValue("CmoPayId", pay)), "CmoPayDe")
        ClickCell(cm.dgvCmoCosMa, ProgramSession.Ui(Function() cm.dgvCmoCosMa.LocateByValue("CmoCosMaId", task)), "CmoCosMaQ1")
        Click(cm.btnPaySendToLibrary)
        Dim libTask = Track("cmocoslib", "CmoCosLibId", CInt(Row("SELECT CmoCosLibId FROM cmocosma WHERE CmoCosMaId = @p0", task)(0)))
        Track("worktask_resources", "WorkTaskId", libTask)
        AssertValues(Row("SELECT * FROM cmocoslib WHERE CmoCosLibId = @p0", libTask), ("CmoCosLibQ1Hr", 10), ("CmoCosLibTde", 2))
        AssertValues(Row("SELECT * FROM worktask_resources WHERE WorkTaskId = @p0", libTask), ("ResourceId", material), ("ParentQtyRatio", 1))

        Exec("UPDATE cmocoslib SET CmoCosLibQ1Hr = 25 WHERE CmoCosLibId = @p0", libTask)
        ClickCell(cm.dgvCmoCosMa, ProgramSession.Ui(Function() cm.dgvCmoCosMa.LocateByValue("CmoCosMaId", task)), "CmoCosMaQ1")
        Click(cm.btnUpdateCostDBWorkTasks)
        ' 50 CY at 25 an hour: 2 hours; the material comes back from the library at 50 x 4
        AssertValues(Row("SELECT * FROM cmocosma WHERE CmoCosMaId = @p0", task), ("CmoCosQtyHr", 25), ("CmoCosMaHr", 2), ("CmoCosTot", 200))
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoCosMaId = @p0", task), ("CmoResLiId", material), ("CmoResQty", 50), ("CmoResTotal", 200))
    End Sub

    ' Calc Route measures each located pay item from the project (the maps service answers from its address
    ' table) and hands the minutes to the tasks timed by the route: 12 loads at 8.3 minutes are 1.66 hours.
    <Fact>
    Public Sub CalcRoute_StoresMilesAndMinutes_RouteTimedTaskTakesTheHours()
        Dim table = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(table, {"40.1,-75.0" & vbTab & "40.1,-75.0", "1 Main Street, Springfield, ST 00000" & vbTab & "40.0,-75.0"})
        Dim host As New HttpHosts.GoogleMapsHost(New Uri(CaltaBex.modPrirolio.googleMapsBaseUrl).Port, table)
        host.Start()
        Try
            Dim prj = NewProject()
            Exec("UPDATE prjma SET LocationCoordinates = '40.1,-75.0' WHERE PrjMaId = @p0", prj)
            Dim pay = NewPayItem(prj, 12, 0)
            Exec("UPDATE cmopayma SET CmoPayDe = 'Haul rock', LocationId = 1 WHERE CmoPayId = @p0", pay)
            Dim task = NewTask(pay, 12)
            Exec("UPDATE cmocosma SET ProductionSource = 'RouteDurationMinutes' WHERE CmoCosMaId = @p0", task)
            Dim cm = Open(prj, firstPayItem:=False)
            ClickCell(cm.dgvCmoPayMa, ProgramSession.Ui(Function() cm.dgvCmoPayMa.LocateByValue("CmoPayId", pay)), "CmoPayDe")
            Click(cm.btnCalcRoute)
            AssertValues(Row("SELECT * FROM cmopayma WHERE CmoPayId = @p0", pay), ("RouteMiles", 6.91D), ("RouteDurationMinutes", 8.3D))
            AssertValues(Row("SELECT * FROM cmocosma WHERE CmoCosMaId = @p0", task), ("WorkMinutesPerQty", 8.3D), ("CmoCosMaHr", 1.66D))
        Finally
            host.Stop()
            IO.File.Delete(table)
        End Try
    End Sub

    ' Resource quotes: Quote Sync writes the vendor's quote line under the RFQ (the database numbering it past the id
    ' the program proposes); the vendor's price typed on that line and the vendor awarded: the project's resource of that
    ' library item takes the quoted rate, 100 CY at 26 = 2,600.
    <Fact>
    Public Sub ResourceQuote_TypedPriceAwarded_BecomesTheResourcesRate()
        Dim material = NewLibraryResource(300, 0, 25)
        Exec("UPDATE cmoresli SET CmoResLiTde = 2 WHERE CmoResLiUi = @p0", material)
        Dim prj = NewProject()
        Dim res = NewResource(NewTask(NewPayItem(prj, 1, 0), 100), 300, 0, 100, 25, material)
        Dim rfq = Exec("INSERT INTO rfqma (PrjMaId, CorMaId, RfqEntityId, RfqMaDe) VALUES (@p0, 0, 3, 'Earthwork')", prj)
        Exec("INSERT INTO rfqtdesel (PrjMaId, CorMaId, RfqMaId, tdeid) VALUES (@p0, 0, @p1, 2)", prj, rfq)
        Dim vendor = Exec("INSERT INTO rfqmacn (PrjMaId, CorMaId, RfqMaId, AddCoCnId, RfqMaCnStatus, RfqQteTot, RfqQteAward) VALUES (@p0, 0, @p1, 1, 75, 0, 0)", prj, rfq)
        Exec("DELETE FROM qtema_res WHERE QteMaId = @p0", Exec("INSERT INTO qtema_res (PrjMaId, CorMaId) VALUES (@p0, 0)", prj))
        Dim cm = Open(prj, firstPayItem:=False)
        Click(cm.btnCalcProject)
        ProgramSession.Ui(Sub() ProgramSession.Main.RibbonControl1.SelectedPage = cm.rpgQuotes)
        ProgramSession.Pump()
        Click(cm.btnQuoteSync)
        ClickCell(cm.dgvRfqMa, ProgramSession.Ui(Function() cm.dgvRfqMa.LocateByValue("RfqMaId", rfq)), "RfqMaDe")
        ClickCell(cm.dgvRfqMaCn, ProgramSession.Ui(Function() cm.dgvRfqMaCn.LocateByValue("RfqMaCnId", vendor)), "RfqQteTot")
        ShowDetailTab(cm.dgvQteMa)
        TypeCell(cm.dgvQteMa, 0, "QteMaUp", "26")
        ClickCell(cm.dgvRfqMaCn, ProgramSession.Ui(Function() cm.dgvRfqMaCn.LocateByValue("RfqMaCnId", vendor)), "RfqQteTot")
        AssertValues(Row("SELECT * FROM qtema_res WHERE RfqCnId = @p0", vendor), ("QteMaUp", 26), ("QteMaTot", 2600))
        ProgramSession.Ui(Sub() cm.btnQteAward.PerformClick())
        ProgramSession.Pump()
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoResMaId = @p0", res), ("CmoResRate", 26), ("CmoResTotal", 2600))
    End Sub

    ' An awarded quote line stored without a phase and for no quantity: the price typed on it reaches the resource
    ' without a phase only, the total typed on it is the vendor's total, the vendor un-awarded gives the library rate back;
    ' the cost grid paints a suppressed task whose resource has no total yet. No error shows.
    <Fact>
    Public Sub ResourceQuote_LineWithoutPhase_TypedAndUnawarded()
        Dim material = NewLibraryResource(300, 0, 25)
        Dim prj = NewProject()
        Dim pay = NewPayItem(prj, 1, 0)
        Dim task = NewTask(pay, 100)
        Dim res = NewResource(task, 300, 0, 100, 25, material)
        Dim phased = NewResource(task, 300, 0, 10, 25, material)
        Exec("UPDATE cmoresma SET PrjPhId = @p1 WHERE CmoResMaId = @p0", phased, Exec("INSERT INTO prjph (PrjMaId, PrjPhDe, PrjPhSort) VALUES (@p0, 'North', 20)", prj))
        Dim idle = NewTask(pay, 10)
        Exec("UPDATE cmocosma SET CmoPaySt = 3 WHERE CmoCosMaId = @p0", idle)
        NewResource(idle, 300, 0, 10, 25, material)
        Dim rfq = Exec("INSERT INTO rfqma (PrjMaId, CorMaId, RfqEntityId, RfqMaDe) VALUES (@p0, 0, 3, 'Earthwork')", prj)
        Dim vendor = Exec("INSERT INTO rfqmacn (PrjMaId, CorMaId, RfqMaId, AddCoCnId, RfqMaCnStatus, RfqQteTot, RfqQteAward) VALUES (@p0, 0, @p1, 1, 77, 0, 1)", prj, rfq)
        Exec("INSERT INTO qtema_res (RfqCnId, RfqMaId, PrjMaId, CorMaId, AddCoCnId, CmoResLiId, QteMaUp, QteMaQty, QteMaTot, QteAward, QteItemType) " &
             "VALUES (@p0, @p1, @p2, 0, 1, @p3, 25, 0, 0, 1, 3)", vendor, rfq, prj, material)
        Dim shown = ProgramSession.Messages.Count
        Dim cm = Open(prj, firstPayItem:=False)
        ClickCell(cm.dgvCmoCosMa, ProgramSession.Ui(Function() cm.dgvCmoCosMa.LocateByValue("CmoCosMaId", idle)), "CmoCosMaDe")
        Click(cm.btnCalcProject)
        ProgramSession.Ui(Sub() ProgramSession.Main.RibbonControl1.SelectedPage = cm.rpgQuotes)
        ProgramSession.Pump()
        ClickCell(cm.dgvRfqMa, ProgramSession.Ui(Function() cm.dgvRfqMa.LocateByValue("RfqMaId", rfq)), "RfqMaDe")
        ClickCell(cm.dgvRfqMaCn, ProgramSession.Ui(Function() cm.dgvRfqMaCn.LocateByValue("RfqMaCnId", vendor)), "RfqQteTot")
        ShowDetailTab(cm.dgvQteMa)
        TypeCell(cm.dgvQteMa, 0, "QteMaUp", "26")
        TypeCell(cm.dgvQteMa, 0, "QteMaTot", "500")
        AssertValues(Row("SELECT * FROM rfqmacn WHERE RfqMaCnId = @p0", vendor), ("RfqQteTot", 500))
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoResMaId = @p0", res), ("CmoResRate", 26), ("CmoResTotal", 2600))
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoResMaId = @p0", phased), ("CmoResRate", 25))
        ClickCell(cm.dgvRfqMaCn, ProgramSession.Ui(Function() cm.dgvRfqMaCn.LocateByValue("RfqMaCnId", vendor)), "RfqQteTot")
        ProgramSession.Ui(Sub() cm.btnUnAwardQuotes.PerformClick())
        ProgramSession.Pump()
        AssertValues(Row("SELECT * FROM cmoresma WHERE CmoResMaId = @p0", res), ("CmoResRate", 25), ("CmoResTotal", 2500), ("QteAward", 0))
        Assert.All(ProgramSession.Messages.Skip(shown), Sub(m) Assert.StartsWith("Project cost was adjusted by", m))
    End Sub

    ' Assign Cost Codes on the clicked pay item: the code clicked in the project's cost codes goes to the pay item,
    ' its task and its resource.
    <Fact>
    Public Sub AssignCostCodes_ToPayItem_ReachesItsTasksAndResources()
        Dim prj = NewProject()
        Exec("INSERT INTO cmocosacc (PrjMaId, CmoCosAccCode, CmoCosAccDesc) VALUES (@p0, '02-100', 'Earthwork')", prj)
        Dim code = Exec("INSERT INTO cmocosacc (PrjMaId, CmoCosAccCode, CmoCosAccDesc) VALUES (@p0, '02-200', 'Aggregates')", prj)
        Dim pay = NewPayItem(prj, 1, 0)
        Dim task = NewTask(pay, 10)
        Dim res = NewResource(task, 300, 0, 10, 3)
        Dim cm = Open(prj, firstPayItem:=False)
        ClickCell(cm.dgvCmoPayMa, ProgramSession.Ui(Function() cm.dgvCmoPayMa.LocateByValue("CmoPayId", pay)), "CmoPayDe")
        ProgramSession.Main.BeginInvoke(Sub() cm.btnPayAccountCodes.PerformClick())
        Dim codes = ProgramSession.Find(Of frmPrjCosAcc)()
        ClickCell(codes.dgvAccountCodes, RowInDialog(codes, codes.dgvAccountCodes, "CmoCosAccId", code), "CmoCosAccDesc")
        ProgramSession.Ui(Sub() codes.btnOK.PerformClick())
        ProgramSession.Pump(1000)
        Assert.Equal(code, CInt(Row("SELECT CmoCosAccId FROM cmopayma WHERE CmoPayId = @p0", pay)(0)))
        Assert.Equal(code, CInt(Row("SELECT CmoCosAccId FROM cmocosma WHERE CmoCosMaId = @p0", task)(0)))
        Assert.Equal(code, CInt(Row("SELECT CmoCosAccId FROM cmoresma WHERE CmoResMaId = @p0", res)(0)))
    End Sub

    ' Assign Phase on a pay item: a phase typed into the dialog's new-item row is saved once the row is left; picked,
    ' it goes to the pay item, its tasks and resources.
    <Fact>
    Public Sub AssignPhase_ToPayItem_ReachesItsTasksAndResources()
        Dim prj = NewProject()
        Exec("INSERT INTO prjph (PrjMaId, PrjPhDe, PrjPhSort) VALUES (@p0, 'Phase 2 - North', 20)", prj)
        Dim pay = NewPayItem(prj, 1, 0)
        Dim task = NewTask(pay, 10)
        Dim res = NewResource(task, 300, 0, 10, 3)
        Dim cm = Open(prj)
        ClickCell(cm.dgvCmoPayMa, ProgramSession.Ui(Function() cm.dgvCmoPayMa.LocateByValue("CmoPayId", pay)), "CmoPayDe")

        ProgramSession.Main.BeginInvoke(Sub() cm.btnAssignPhases.PerformClick())
        Dim d = ProgramSession.Find(Of diaUserControl)()
        Dim phases = ProgramSession.Ui(Function() d.pnlMain.Controls.OfType(Of xucPhases)().Single().dgvPrjPhases)
        Dim grid = GridOf(phases)
        TypeCell(phases, ProgramSession.Ui(Function() grid.RowCount - 1), "PrjPhDe", "Phase 3 - South")   ' the new-item row
        ClickCell(phases, 0, "PrjPhDe")   ' the new row left
        Dim phase = CInt(Row("SELECT PrjPhId FROM prjph WHERE PrjMaId = @p0 AND PrjPhDe = 'Phase 3 - South'", prj)(0))
        ClickCell(phases, ProgramSession.Ui(Function() phases.LocateByValue("PrjPhId", phase)), "PrjPhDe")
        ProgramSession.Ui(Sub() d.btnOk.PerformClick())
        ProgramSession.Pump(1000)

        Assert.Equal(phase, CInt(Row("SELECT CmoPaySuId FROM cmopayma WHERE CmoPayId = @p0", pay)(0)))
        Assert.Equal(phase, CInt(Row("SELECT PrjPhaId FROM cmocosma WHERE CmoCosMaId = @p0", task)(0)))
        Assert.Equal(phase, CInt(Row("SELECT PrjPhId FROM cmoresma WHERE CmoResMaId = @p0", res)(0)))
    End Sub
End Class
