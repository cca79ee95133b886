Imports Prirolio
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid

' Cost DB libraries & historical data, Admin settings & lookup lists: each job started from
' frmMaster's ribbon as a user starts it, rows entered in the program's grids, what they wrote read back.
Public Class LibrariesAdminTests
    Implements IDisposable

    Private ReadOnly Tag As String = "j7-" & Guid.NewGuid().ToString("N").Substring(0, 8)
    Private ReadOnly Unit As String = Tag.Substring(Tag.Length - 4).ToUpperInvariant()   ' a unit's code takes 4 characters

    Public Sub Dispose() Implements IDisposable.Dispose
        Cleanup()
        Exec("DELETE FROM umid WHERE UmId = @p0", Unit)
        Exec("DELETE FROM settings_user WHERE UserId = @p0", Tag)
        Exec("DELETE FROM usersettings WHERE UserId = @p0", Tag)
        Exec("DELETE FROM settings_instance WHERE SettingId = @p0", Tag)
    End Sub

    ' Clicks a ribbon button of the main window (some are Private there) and returns the document of type T it opens.
    Private Shared Function Open(Of T As Control)(button As String) As T
        Dim main = ProgramSession.Main
        Dim item = CType(main.GetType().GetProperty(button, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or
                                                    Reflection.BindingFlags.Instance).GetValue(main), BarItem)
        ProgramSession.Ui(Sub() item.PerformClick())
        Dim found = ProgramSession.Find(Of T)()
        Assert.NotNull(found)
        Return found
    End Function

    Private Shared Sub Close(c As Control)
        ProgramSession.Ui(Sub() c.FindForm().Close())
    End Sub

    ' A form the program shows (a dialog), once it is open and visible.
    Private Shared Function WaitForm(Of T As Form)(Optional match As Func(Of T, Boolean) = Nothing) As T
        Dim deadline = DateTime.Now.AddSeconds(20)
        Do
            Dim f = ProgramSession.Ui(Function() Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible AndAlso (match Is Nothing OrElse match(x))))
            If f IsNot Nothing Then Return f
            ProgramSession.Pump()
        Loop While DateTime.Now < deadline
        Throw New TimeoutException("no " & GetType(T).Name & " showed")
    End Function

    ' Starts an action that shows a modal dialog, without waiting for it.
    Private Shared Sub Start(action As Action)
        ProgramSession.Main.BeginInvoke(action)
    End Sub

    ' Enters a new row in a grid (new row, its values, leave the row) and returns the row.
    Private Shared Function AddRow(view As GridView, ParamArray cells As (Field As String, Value As Object)()) As DataRow
        Return ProgramSession.Ui(Function()
                                     view.AddNewRow()
                                     Dim r = view.GetFocusedDataRow()
                                     For Each c In cells
                                         r(c.Field) = c.Value
                                     Next
                                     Assert.True(view.UpdateCurrentRow())
                                     Return r
                                 End Function)
    End Function

    ' A past project as the program keeps it: with a status (the Projects page cannot list one without).
    Private Shared Function Project() As Integer
        Dim prj = NewProject()
        Exec("UPDATE prjma SET PrjStPhId = 1 WHERE PrjMaId = @p0", prj)
        Return prj
    End Function

    ' Edits a cell of the focused row as the grid's editor does (the row goes into edit, the value in) and leaves the row.
    Private Shared Sub EditCell(view As GridView, field As String, value As Object)
        CType(view.GetFocusedRow(), DataRowView).BeginEdit()
        view.SetFocusedRowCellValue(field, value)
        Assert.True(view.UpdateCurrentRow())
    End Sub

    ' The grid row a user types a new row into (the empty new-item row under the data), once the grid shows it.
    Private Shared Function NewItemRow(view As GridView) As Integer
        Dim g = GridOf(view)
        For i = 1 To 20
            If ProgramSession.Ui(Function() g.RowCount > view.RowCount) Then Exit For
            ProgramSession.Pump()
        Next
        Assert.True(ProgramSession.Ui(Function() g.RowCount > view.RowCount), "the grid shows no new-item row")
        Return ProgramSession.Ui(Function() g.RowCount - 1)
    End Function

    ' Cost codes, soft costs, default phases, units of measure and fuel: a row entered in each library's grid is
    ' saved with the id the form gives it once the row is left; typed into the new-item row, a look-up picked there (a
    ' cost code's trade, a unit's type) keeps its item's id.
    <Fact>
    Public Sub SmallLibraries_RowEnteredInGrid_IsSavedWithItsId()
        Dim costCodes = Open(Of frmCostAccLibrary)("btnCostAccLib")
        Dim trade = CInt(Row("SELECT TdeId FROM trade WHERE TdeCode = '31'")(0))
        Dim r = NewItemRow(costCodes.dgvCostAccLib)
        TypeCell(costCodes.dgvCostAccLib, r, "CmoCosAccLibCode", Tag)
        TypeCell(costCodes.dgvCostAccLib, r, "CmoCosAccLibDesc", "Cost code")
        PickCell(costCodes.dgvCostAccLib, r, "TdeId", ProgramSession.Ui(Function() costCodes.tlcTradeId.ColumnEdit.GetDisplayText(trade)))
        Key("Down")
        Dim code = Row("SELECT * FROM cmocosacclib WHERE CmoCosAccLibCode = @p0", Tag)
        Track("cmocosacclib", "CmoCosAccLibId", CInt(code("CmoCosAccLibId")))
        Assert.Equal("Cost code", CStr(code("CmoCosAccLibDesc")))
        Assert.Equal(trade, CInt(code("TdeId")))
        Close(costCodes)

        Dim softCosts = Open(Of frmProjectSoftCostLibrary)("btnSoftCostLibrary")
        Track("projectsoftcostlibrary", "ProjectSoftCostLibId", CInt(AddRow(softCosts.dgvProjectSoftCostLibrary, ("ProjectSoftCostDesc", Tag), ("ProjectSoftCostValue", 2.5D))("ProjectSoftCostLibId")))
        Assert.Equal(2.5D, CDec(Row("SELECT ProjectSoftCostValue FROM projectsoftcostlibrary WHERE ProjectSoftCostDesc = @p0", Tag)(0)))
        Close(softCosts)

        Dim phases = Open(Of diaPhaseDef)("btnPhases")
        TypeCell(phases.dgvDefPhases, NewItemRow(phases.dgvDefPhases), "PrjPhDefDesc", Tag, leaveWith:="Down")   ' its id given as it is validated
        Track("prjphdef", "PrjPhDefId", CInt(Row("SELECT PrjPhDefId FROM prjphdef WHERE PrjPhDefDesc = @p0", Tag)(0)))
        Close(phases)

        Dim units = Open(Of xucUmLibrary)("btnUm")
        AddRow(units.dgvUm, ("UmId", Unit), ("UmDesc", "Unit"))
        PickCell(units.dgvUm, ProgramSession.Ui(Function() units.dgvUm.LocateByValue("UmId", Unit)), "UmTypeId", "Area")
        LeaveRow(units.dgvUm, 0, "UmDesc")
        Assert.Equal("Unit|3303", CStr(Row("SELECT CONCAT_WS('|', UmDesc, UmTypeId) FROM umid WHERE UmId = @p0", Unit)(0)))
        Close(units)

        Dim fuel = Open(Of frmFuelLibrary)("btnFuelLibrary")
        Track("cmoreslifuel", "CmoResLiFuelId", CInt(AddRow(fuel.dgvFuelLibrary, ("CmoResLiFuelDesc", Tag), ("CmoResLiFuelRate", 3.25D))("CmoResLiFuelId")))
        Assert.Equal(3.25D, CDec(Row("SELECT CmoResLiFuelRate FROM cmoreslifuel WHERE CmoResLiFuelDesc = @p0", Tag)(0)))
        Close(fuel)
    End Sub

    ' A new work task entered through New Work Task (its edit form) goes into the library. A work task group
    ' is made as the program makes one: a past pay item sent to the cost database (Pay Item History > Update Cost DB);
    ' the group, listed under Work Task Groups, takes the new task through Add Work Task (the library as a dialog).
    <Fact>
    Public Sub WorkTaskLibrary_NewTask_ThenGroupAddsItThroughTheDialog()
        Dim tasks = Open(Of frmWorkTasks)("btnCostItems")
        ProgramSession.Ui(Sub()
                              tasks.btnAddNewWorkTask.PerformClick()
                              With tasks.dgvCostItemLibrary
                                  .SetFocusedRowCellValue("CmoCosLibDe", Tag)
                                  .SetFocusedRowCellValue("CmoCosLibUm", "EA")
                                  .SetFocusedRowCellValue("CmoCosSource", 1)
                                  .SetFocusedRowCellValue("CmoCosLibTde", 1)
                              End With
                          End Sub)
        Dim editForm = WaitForm(Of Form)(Function(f) f.GetType() Is GetType(Form) AndAlso f.Modal)
        ProgramSession.Ui(Sub() editForm.AcceptButton.PerformClick())
        ProgramSession.Pump()
        Dim taskId = Track("cmocoslib", "CmoCosLibId", CInt(Row("SELECT CmoCosLibId FROM cmocoslib WHERE CmoCosLibDe = @p0", Tag)(0)))
        Close(tasks)

        Dim pay = NewPayItem(Project(), 4, 0)
        Exec("UPDATE cmopayma SET CmoPayDe = @p1, CmoPayUm = 'EA', TdeId = 2 WHERE CmoPayId = @p0", pay, Tag)
        Dim dig = NewTask(pay, 8)
        Exec("UPDATE cmocosma SET CmoCosMaDe = 'Dig', CmoCosMaQ1Um = 'CY' WHERE CmoCosMaId = @p0", dig)   ' no trade of its own
        Dim history = Open(Of frmPayHist)("btnPayItemHistory")
        Click(history.txtDescription)
        Type(Tag)
        Click(history.btnLoadPayItems)
        ClickCell(history.dgvPayItemHist, ProgramSession.Ui(Function() history.dgvPayItemHist.LocateByValue("CmoPayId", pay)), "CmoPayDe")
        ProgramSession.Ui(Sub() history.btnSendToLibrary.PerformClick())
        Dim groupId = Track("worktask_group", "Id", CInt(Row("SELECT CmoPayLibId FROM cmopayma WHERE CmoPayId = @p0", pay)(0)))
        Track("worktask_group_tasks", "WorkTaskGroupId", groupId)
        Dim digTask = Track("cmocoslib", "CmoCosLibId", CInt(Row("SELECT WorkTaskId FROM worktask_group_tasks WHERE WorkTaskGroupId = @p0", groupId)(0)))
        Assert.Equal(2, CInt(Row("SELECT CmoCosLibTde FROM cmocoslib WHERE CmoCosLibId = @p0", digTask)(0)))   ' its pay item's trade
        Assert.Equal(Tag, CStr(Row("SELECT GroupDescription FROM worktask_group WHERE Id = @p0", groupId)(0)))
        Close(history)

        Dim groups = Open(Of frmWorkTaskGroup)("btnWorkTaskGroups")
        ClickCell(groups.dgvWorkTaskGroup, ProgramSession.Ui(Function() groups.dgvWorkTaskGroup.LocateByValue("Id", groupId)), "GroupDescription")
        Start(Sub() groups.btnAddWorkTask.PerformClick())
        Dim picker = WaitForm(Of frmWorkTasks)(Function(f) f.formType = "Dialog")
        TickRow(picker.dgvCostItemLibrary, ProgramSession.Ui(Function() picker.dgvCostItemLibrary.LocateByValue("CmoCosLibDe", Tag)))
        ProgramSession.Ui(Sub() picker.btnDiaOk.PerformClick())
        For i = 1 To 20
            If Rows("SELECT 1 FROM worktask_group_tasks WHERE WorkTaskGroupId = @p0 AND WorkTaskId = @p1", groupId, taskId).Length > 0 Then Exit For
            ProgramSession.Pump()
        Next
        Assert.Equal(1D, CDec(Row("SELECT ParentQtyRatio FROM worktask_group_tasks WHERE WorkTaskGroupId = @p0 AND WorkTaskId = @p1", groupId, taskId)(0)))
        Close(groups)
    End Sub

    ' New Resource, filled in as a user does: the type ticked, the trade picked in its dialog, Finish without a
    ' description refused with the program's message; the description, rate and unit typed, Finish adds the resource.
    <Fact>
    Public Sub ResourceLibrary_NewResourceWizard_RefusesNoDescription_ThenAddsTheResource()
        Dim resources = Open(Of diaSelectResources)("btnResources")
        Start(Sub() resources.btnNewResource.PerformClick())
        Dim wizard = WaitForm(Of wizNewLibResource)()
        Assert.True(ProgramSession.Ui(Function() Screen.PrimaryScreen.WorkingArea.Contains(wizard.Bounds)), "the wizard is larger than the screen")
        Dim nextButton = ProgramSession.Ui(Function() FindButton(wizard.WizardControl1, "&Next >"))
        Click(ProgramSession.Ui(Function() wizard.radResType.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of RadioButton)()).Single(Function(r) r.Text = "Materials")))
        Click(nextButton)
        Dim trade = CInt(Row("SELECT TdeId FROM trade WHERE TdeCode = '31'")(0))
        Start(Sub() wizard.btnAddTrade.PerformClick())
        Dim trades = WaitForm(Of frmTdeSetup)(Function(f) f.Modal)
        Dim list = ProgramSession.Ui(Function() trades.tlsTrades.Controls.OfType(Of DataGridView)().Single())
        Dim cell = ProgramSession.Ui(Function() list.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).Single(Function(c) "Earthwork".Equals(c.FormattedValue)))
        Click(list, ProgramSession.Ui(Function() list.GetCellDisplayRectangle(cell.ColumnIndex, cell.RowIndex, False).Location + New Size(10, 5)))
        ProgramSession.Ui(Sub() trades.btnDiaOK.PerformClick())
        ProgramSession.Pump()
        Dim finish = ProgramSession.Ui(Function() FindButton(wizard.WizardControl1, "&Finish"))
        Assert.True(finish IsNot Nothing, "the trade did not take the wizard to its last page")
        Click(wizard.txtRate)
        Key("ctrl+a")
        Type("12.50")
        Dim before = ProgramSession.Messages.Count
        Click(finish)
        Assert.Contains(ProgramSession.Messages.Skip(before), Function(m) m.StartsWith("Resource Description requires a value"))
        Click(wizard.txtResDesc)
        Type(Tag)
        Click(wizard.cboUm)
        Type("E")
        Key("Return")
        Click(finish)
        Dim res = Row("SELECT CmoResLiUi, CmoResLiTy, CmoResLiBr, CmoResLiUm, CmoResLiTde, ProductionBased FROM cmoresli WHERE CmoResLiDe = @p0", Tag)
        Track("cmoresli", "CmoResLiUi", CInt(res("CmoResLiUi")))
        Assert.Equal((300, 12.5D, "EA", trade, 0), (CInt(res("CmoResLiTy")), CDec(res("CmoResLiBr")), CStr(res("CmoResLiUm")), CInt(res("CmoResLiTde")), CInt(res("ProductionBased"))))
        Assert.False(ProgramSession.Ui(Function() wizard.Visible))
        Assert.True(ProgramSession.Ui(Function() resources.dgvSelectResources.LocateByValue("CmoResLiDe", Tag) >= 0))
        Close(resources)
    End Sub

    Private Shared Function FindButton(c As Control, text As String) As Button
        For Each child As Control In c.Controls
            If TypeOf child Is Button AndAlso child.Text = text Then Return DirectCast(child, Button)
            Dim b = FindButton(child, text)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    ' A project's cost model > Pay Item Library opens the editable library, the pay items of the Cost DB project
    ' (instance setting "Default Cost DB"); Import from Excel fills it from a workbook's LibraryPayItems sheet, a
    ' description typed in its grid is saved when the row is left, and Delete takes the selected row from the database.
    <Fact>
    Public Sub PayItemLibrary_FromCostModel_ImportedTypedAndDeleted()
        Dim library = CInt(Scalar("SELECT SettingValue FROM settings_instance WHERE SettingId = 'Default Cost DB'"))
        Dim book = IO.Path.Combine(IO.Path.GetTempPath(), Tag & ".xlsx")
        Using wb As New ClosedXML.Excel.XLWorkbook()
            Dim ws = wb.Worksheets.Add("LibraryPayItems")
            For Each c In {(1, 1, "Pay Item Id"), (1, 2, "Description"), (1, 3, "UM"), (1, 4, "Unit Price"), (1, 5, "Notes"),
                           (2, 2, Tag & " curb"), (2, 3, "LF"), (3, 2, Tag & " walk"), (3, 3, "SF")}
                ws.Cell(c.Item1, c.Item2).Value = c.Item3
            Next
            ws.Cell(2, 4).Value = 12.5 : ws.Cell(3, 4).Value = 4.25
            wb.SaveAs(book)
        End Using
        Dim prj = Project()
        ProgramSession.Ui(Sub() OpenCostModel(prj))
        Dim costModel = ProgramSession.Ui(Function() Application.OpenForms.OfType(Of frmPrjCmo)().Single(Function(f) f.curProject = prj))
        ClickItem(costModel.btnPayItemLibrary)
        Dim libraryForm = WaitForm(Of frmCmoPayLib)()
        Dim view = libraryForm.dgvPayLibrary
        ClickItem(libraryForm.btnImportExcel)
        Dim dialog = WaitForm(Of Form)(Function(f) f.Text = "Open")
        Click(ProgramSession.Ui(Function() ProgramSession.AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)))   ' its file name
        Type(book)
        Key("Return")
        IO.File.Delete(book)
        Dim items = Rows("SELECT CmoPayId FROM cmopayma WHERE PrjMaId = @p0 AND CmoPayDe LIKE @p1 ORDER BY CmoPayDe", library, Tag & "%").Select(Function(r) Track("cmopayma", "CmoPayId", CInt(r(0)))).ToArray()
        Assert.Equal(2, items.Length)
        Dim handle = Function(i As Integer) ProgramSession.Ui(Function() view.LocateByValue("CmoPayId", i))
        Assert.True(handle(items(0)) >= 0 AndAlso handle(items(1)) >= 0, "the library's pay items are not listed")
        TypeCell(view, handle(items(0)), "CmoPayDe", Tag & " edited")
        LeaveRow(view, handle(items(1)), "CmoPayDe")
        ProgramSession.Answers.Enqueue(DialogResult.Yes)   ' "Are you sure you want to Delete all the selected rows?"
        ClickItem(libraryForm.btnDeletRows)
        Assert.Equal({Tag & " edited"}, Rows("SELECT CmoPayDe FROM cmopayma WHERE CmoPayId IN (@p0, @p1)", items(0), items(1)).Select(Function(r) CStr(r(0))))
        Close(libraryForm)
        Close(costModel)
    End Sub

    ' Trades > Import Master Format: the Master Format entry picked in the dialog (one of the seed's) becomes a trade
    ' with its code.
    <Fact>
    Public Sub Trades_ImportFromMasterFormat_AddsTheTrade()
        Dim before = CInt(Row("SELECT IFNULL(MAX(TdeId), 0) FROM trade")(0))
        Dim trades = Open(Of frmTdeSetup)("btnCostItemTrades")
        Start(Sub() trades.btnImportMasterFormat.PerformClick())
        Dim picker = WaitForm(Of frmMasterFormat)()
        ProgramSession.Ui(Sub()
                              picker.tlsMasterFormat.FocusedNode = picker.tlsMasterFormat.Nodes.Concat(picker.tlsMasterFormat.Nodes.SelectMany(Function(n) n.Nodes)).First(Function(n) Equals(n.GetValue("MasterFormatCode"), "31 23 00"))
                              picker.btnOkDialog.PerformClick()
                          End Sub)
        ProgramSession.Pump()
        Dim trade = Row("SELECT TdeId, TdeDesc FROM trade WHERE TdeCode = '31 23 00' AND TdeId > @p0", before)
        Track("trade", "TdeId", CInt(trade("TdeId")))
        Assert.Equal("Excavation and Fill", CStr(trade("TdeDesc")))
        Close(trades)
        ' Delete in the reopened tab: the imported trade, then a parent (its child goes with it); Refresh still shows the table.
        Dim parent = Track("trade", "TdeId", Exec("INSERT INTO trade (TdeCode, TdeDesc, TradeParent) VALUES ('P', @p0, 0)", Tag & " parent"))
        Track("trade", "TdeId", Exec("INSERT INTO trade (TdeCode, TdeDesc, TradeParent) VALUES ('C', @p0, @p1)", Tag & " child", parent))
        trades = Open(Of frmTdeSetup)("btnCostItemTrades")
        ClickItem(trades.btnRefresh)
        Dim list = ProgramSession.Ui(Function() trades.tlsTrades.Controls.OfType(Of DataGridView)().Single())
        Dim cells = Function() list.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)())
        Dim shownTexts = Function() ProgramSession.Ui(Function() cells().Select(Function(c) CStr(c.FormattedValue)).ToList())
        For Each desc In {"Excavation and Fill", Tag & " parent"}
            Dim cell = ProgramSession.Ui(Function() cells().Single(Function(c) desc.Equals(c.FormattedValue)))
            Click(list, ProgramSession.Ui(Function() list.GetCellDisplayRectangle(cell.ColumnIndex, cell.RowIndex, False).Location + New Size(10, 5)))
            ClickItem(trades.btnDelete)
            Assert.DoesNotContain(desc, shownTexts())
        Next
        Assert.Empty(Rows("SELECT 1 FROM trade WHERE TdeId = @p0 OR TdeDesc LIKE @p1", trade("TdeId"), Tag & "%"))
        Track("trade", "TdeId", Exec("INSERT INTO trade (TdeCode, TdeDesc, TradeParent) VALUES ('L', @p0, 0)", Tag & " later"))
        ClickItem(trades.btnRefresh)
        Assert.Contains(Tag & " later", shownTexts())
        Close(trades)
    End Sub

    ' A scope group added in Scope Groups, then a scope of that group in the scope
    ' library, numbered within its group.
    <Fact>
    Public Sub Scopes_NewGroupThenScopeOfThatGroup_IsNumberedAndSaved()
        Dim groups = Open(Of frmEntityItems)("btnScopeGroups")
        Dim group = CInt(AddRow(groups.dgvEntityItems, ("EntityItemDesc", Tag))("EntityItemId"))
        Track("entityitems", "EntityItemId", group)
        Assert.Equal(4, CInt(Row("SELECT EntityId FROM entityitems WHERE EntityItemId = @p0 AND EntityItemDesc = @p1", group, Tag)(0)))
        Close(groups)

        Dim scopes = Open(Of frmScopes)("btnScopes")
        Track("prjproscopesstd", "PrjProScopeStdType", group)
        Dim r = NewItemRow(scopes.dgvScopes)
        Dim shown = ProgramSession.Messages.Count
        TypeCell(scopes.dgvScopes, r, "PrjProScopeStdDe", Tag, leaveWith:="Down")   ' no group picked: the form's ValidateRow keeps the row
        Assert.Equal({"Invalid row."}, ProgramSession.Messages.Skip(shown))
        PickCell(scopes.dgvScopes, r, "PrjProScopeStdType", Tag)   ' the group, by its name; picked in a new row it numbers the scope
        Key("Down")
        Dim scope = Row("SELECT PrjProScopeStdNu FROM prjproscopesstd WHERE PrjProScopeStdType = @p0 AND PrjProScopeStdDe = @p1", group, Tag)
        Assert.False(IsDBNull(scope(0)))
        Close(scopes)
    End Sub

    ' Pay Item History: a search by description lists the matching pay items of past estimates with their project.
    <Fact>
    Public Sub PayItemHistory_SearchByDescription_ListsPastPayItems()
        Dim pay = NewPayItem(Project(), 5, 0)
        Exec("UPDATE cmopayma SET CmoPayDe = @p1, CmoPayUp = 42 WHERE CmoPayId = @p0", pay, Tag & " trench")
        Dim history = Open(Of frmPayHist)("btnPayItemHistory")
        Dim found = ProgramSession.Ui(Function()
                                          history.txtDescription.Text = Tag
                                          history.btnLoadPayItems.PerformClick()
                                          Return Enumerable.Range(0, history.dgvPayItemHist.RowCount).Select(Function(h) history.dgvPayItemHist.GetDataRow(h)).ToList()
                                      End Function)
        Assert.Equal(pay, CInt(Assert.Single(found)("CmoPayId")))
        Assert.Equal(42D, CDec(found(0)("CmoPayUp")))
        Close(history)
    End Sub

    ' Work Task History: a past estimate's task found by description and assigned to a library work task takes the
    ' library task's id and trade.
    <Fact>
    Public Sub WorkTaskHistory_AssignToLibraryTask_SetsLibraryIdAndTrade()
        Dim task = NewTask(NewPayItem(Project(), 1, 0), 10)
        Exec("UPDATE cmocosma SET CmoCosMaDe = @p1 WHERE CmoCosMaId = @p0", task, Tag & " history")
        Dim library = Track("cmocoslib", "CmoCosLibId", Exec("INSERT INTO cmocoslib (CmoCosLibDe, CmoCosLibUm, CmoCosLibTde, CmoCosSource, Active) VALUES (@p0, 'EA', 2, 1, 1)", Tag & " library"))
        Dim history = Open(Of frmCostItemHistory)("btnCostItemHistory")
        ProgramSession.Ui(Sub()
                              history.txtDescription.Text = Tag & " history"
                              history.btnLoadCostItems.PerformClick()
                              Assert.Equal(1, history.dgvCostItem.RowCount)
                              history.dgvCostItem.FocusedRowHandle = 0
                              history.dgvCostItem.SelectRow(0)
                          End Sub)
        Start(Sub() history.btnAssignLibraryItem.PerformClick())
        Dim picker = WaitForm(Of frmWorkTasks)(Function(f) f.formType = "Assign")
        ProgramSession.Ui(Sub()
                              picker.dgvCostItemLibrary.FocusedRowHandle = picker.dgvCostItemLibrary.LocateByValue("CmoCosLibId", library)
                              picker.btnDiaOk.PerformClick()
                          End Sub)
        ProgramSession.Pump()
        Dim assigned = Row("SELECT CmoCosLibId, TdeId FROM cmocosma WHERE CmoCosMaId = @p0", task)
        Assert.Equal((library, 2), (CInt(assigned("CmoCosLibId")), CInt(assigned("TdeId"))))
        Close(history)
    End Sub

    ' Work Task History > Update Cost DB: a past estimate's task goes into the library with its trade's code, and
    ' the task is linked to that library task.
    <Fact>
    Public Sub WorkTaskHistory_UpdateCostDb_AddsTheTaskToTheLibraryWithItsTrade()
        Dim task = NewTask(NewPayItem(Project(), 1, 0), 10)
        Exec("UPDATE cmocosma SET CmoCosMaDe = @p1, TdeId = 2, CmoCosMaQ1Um = 'EA' WHERE CmoCosMaId = @p0", task, Tag & " to library")
        Dim history = Open(Of frmCostItemHistory)("btnCostItemHistory")
        ProgramSession.Ui(Sub()
                              history.txtDescription.Text = Tag & " to library"
                              history.btnLoadCostItems.PerformClick()
                              history.dgvCostItem.FocusedRowHandle = 0
                              history.dgvCostItem.SelectRow(0)
                              history.btnUpdateCostDb.PerformClick()
                          End Sub)
        ProgramSession.Pump()
        Dim library = Row("SELECT l.CmoCosLibId, l.CmoCosLibDe, l.TradeCode FROM cmocosma c JOIN cmocoslib l ON l.CmoCosLibId = c.CmoCosLibId WHERE c.CmoCosMaId = @p0", task)
        Track("cmocoslib", "CmoCosLibId", CInt(library("CmoCosLibId")))
        Assert.Equal((Tag & " to library", "31"), (CStr(library("CmoCosLibDe")), CStr(library("TradeCode"))))
        Close(history)
    End Sub

    ' Resource Quote History lists the vendor quotes a library resource got, found by the resource's description.
    <Fact>
    Public Sub ResourceQuoteHistory_SearchByResource_ListsItsQuotes()
        Dim prj = Project()
        Dim resource = NewLibraryResource(300, 0, 10)
        Exec("UPDATE cmoresli SET CmoResLiDe = @p1 WHERE CmoResLiUi = @p0", resource, Tag & " pipe")
        Exec("INSERT INTO qtema_res (PrjMaId, CmoResLiId, QteMaQty, QteMaUp, QteMaTot) VALUES (@p0, @p1, 10, 7.5, 75)", prj, resource)
        Dim history = Open(Of frmQuoteHistoryResource)("btnRfqRes")
        Dim found = ProgramSession.Ui(Function()
                                          history.txtDescription.Text = Tag
                                          history.btnLoadCostItems.PerformClick()
                                          Return Enumerable.Range(0, history.dgvQuoteResource.RowCount).Select(Function(h) history.dgvQuoteResource.GetDataRow(h)).ToList()
                                      End Function)
        Assert.Equal((prj, 7.5D), (CInt(Assert.Single(found)("PrjMaId")), CDec(found(0)("QteMaUp"))))
        Close(history)
    End Sub

    ' The project lookup lists: a project status, a project type, a project folder and a project stage (an entity
    ' list) entered in their grids are saved with the ids the forms give them. A status that a project uses is not
    ' deleted: the database refuses, the save says why (UpdateDatatable's message for a referenced row) and the row stays.
    <Fact>
    Public Sub ProjectLookupLists_RowsEnteredInGrids_AreSaved()
        Dim prj = Project()
        Dim statuses = Open(Of frmPrjStatus)("btnPrjStatus")
        Dim status = Track("prjstph", "PrjStPhId", CInt(AddRow(statuses.gvwPrjStatus, ("PrjStPhDe", Tag))("PrjStPhId")))
        Assert.Equal(1000, CInt(Row("SELECT PrjStId FROM prjstph WHERE PrjStPhDe = @p0", Tag)(0)))
        Exec("UPDATE prjma SET PrjStPhId = @p1 WHERE PrjMaId = @p0", prj, status)
        ClickCell(statuses.gvwPrjStatus, ProgramSession.Ui(Function() statuses.gvwPrjStatus.LocateByValue("PrjStPhId", status)), "PrjStPhDe")
        Dim shown = ProgramSession.Messages.Count
        ClickItem(statuses.btnDelete)
        Assert.Equal({"Cannot delete this row because related records exist."}, ProgramSession.Messages.Skip(shown))
        Assert.Single(Rows("SELECT 1 FROM prjstph WHERE PrjStPhId = @p0", status))
        Assert.True(ProgramSession.Ui(Function() statuses.gvwPrjStatus.LocateByValue("PrjStPhId", status)) >= 0, "the kept status is not listed")
        Close(statuses)

        Dim types = Open(Of frmPrjType)("btnPrjTypes")
        Track("prjty", "PrjTyId", CInt(AddRow(types.dgvPrjTypes, ("PrjTyDe", Tag))("PrjTyId")))
        Assert.Equal(TestUser, CInt(Row("SELECT AlvariaCrBy FROM prjty WHERE PrjTyDe = @p0", Tag)(0)))
        Close(types)

        Dim folders = Open(Of frmPrjFoldersStructure)("btnPrjFolders")
        Track("projectfolders", "ProjectFolderId", CInt(AddRow(folders.dgvPrjFolders, ("ProjectFolderDesc", Tag))("ProjectFolderId")))
        Assert.Single(Rows("SELECT * FROM projectfolders WHERE ProjectFolderDesc = @p0", Tag))
        Close(folders)

        Dim stages = Open(Of frmEntityItems)("btnPrjStages")
        Track("entityitems", "EntityItemId", CInt(AddRow(stages.dgvEntityItems, ("EntityItemDesc", Tag))("EntityItemId")))
        Assert.Equal(14, CInt(Row("SELECT EntityId FROM entityitems WHERE EntityItemDesc = @p0", Tag)(0)))
        Close(stages)
    End Sub

    ' Users > Edit User opens the user's settings; a setting changed in its grid is saved for that user.
    <Fact>
    Public Sub Users_EditUser_SettingChangedIsSavedForThatUser()
        Dim contact = Track("addcocn", "AddCoCnId", Exec("INSERT INTO addcocn (AddCnFn, AddCnLn) VALUES ('Test', @p0)", Tag))
        Exec("INSERT INTO usersettings (UserId, ContactId) VALUES (@p0, @p1)", Tag, contact)
        Exec("INSERT INTO settings_user (UserId, SettingId, SettingType, SettingValue, SettingModule) VALUES (@p0, 'Default Um', 1, 'EA', 'User')", Tag)
        Dim users = Open(Of frmAlvariaUserList)("btnUsers")
        ProgramSession.Ui(Sub()
                              users.btnRefresh.PerformClick()
                              users.dgvUsers.FocusedRowHandle = users.dgvUsers.LocateByValue("UserId", Tag)
                              users.btnEditUser.PerformClick()
                          End Sub)
        Dim settings = ProgramSession.Find(Of frmUserLocalSettings)()
        Assert.Equal(Tag, settings.UserName)
        ProgramSession.Ui(Sub()
                              With settings.dgvAttributeSettings
                                  .FocusedRowHandle = .LocateByValue("SettingId", "Default Um")
                                  EditCell(settings.dgvAttributeSettings, "SettingValue", "LF")
                              End With
                          End Sub)
        Assert.Equal("LF", CStr(Row("SELECT SettingValue FROM settings_user WHERE UserId = @p0 AND SettingId = 'Default Um'", Tag)(0)))
        ' Legacy Settings: a value typed into the vertical grid is kept when the tab closes.
        ProgramSession.Ui(Sub() settings.TabPane1.SelectedPage = settings.npgLegacySettings)
        ProgramSession.Pump()
        Dim legacy = ProgramSession.Ui(Function() settings.vgcLocalUserSettings.Controls.OfType(Of DataGridView)().Single())
        Dim cell = ProgramSession.Ui(Function() legacy.GetCellDisplayRectangle(1, legacy.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "Pay Item Increment").Index, False))
        Click(legacy, New Point(cell.X + 20, cell.Y + cell.Height \ 2))
        Key("F2", "ctrl+a", "BackSpace")
        Type("15")
        Key("Return")
        Close(settings)
        Assert.Equal(15, CInt(Row("SELECT PayItemIncrement FROM usersettings WHERE UserId = @p0", Tag)(0)))
        Close(users)
    End Sub

    ' Company Settings lists the instance settings; a value changed in its grid is what the program reads next.
    <Fact>
    Public Sub CompanySettings_ValueChangedInGrid_IsTheInstanceSetting()
        Exec("INSERT INTO settings_instance (SettingId, SettingModule, SettingValue, SettingDataType) VALUES (@p0, 'Test', 'before', 'Text')", Tag)
        Dim settings = Open(Of frmCompanySettings)("btnCompanySettings")
        ProgramSession.Ui(Sub()
                              settings.dgvAttributeSettings.FocusedRowHandle = settings.dgvAttributeSettings.LocateByValue("SettingId", Tag)
                              EditCell(settings.dgvAttributeSettings, "SettingValue", "after")
                          End Sub)
        Assert.Equal("after", CStr(CaltaBex.modPrirolio.GetInstanceSetting(Tag)))
        Close(settings)
    End Sub

    ' Each setting of Company Settings edits in the editor the screen picks for its row: a Boolean setting in a check
    ' box ticked for "1" that stores "1" or "0", Project Submit Status in a list of the project statuses by name that
    ' stores the status's id.
    <Fact>
    Public Sub CompanySettings_BooleanAndStatusSettings_EditInTheirOwnEditors()
        Dim saved = Rows("SELECT SettingId, SettingValue FROM settings_instance WHERE SettingId IN ('Time Tracking', 'Project Submit Status')")
        Dim stored = Function(id As String) CStr(Row("SELECT SettingValue FROM settings_instance WHERE SettingId = @p0", id)(0))
        Dim settings = Open(Of frmCompanySettings)("btnCompanySettings")
        Try
            Dim view = settings.dgvAttributeSettings
            Dim grid = GridOf(view)
            Dim rowOf = Function(id As String) ProgramSession.Ui(Function() view.LocateByValue("SettingId", id))
            Dim shown = Function(id As String) ProgramSession.Ui(Function() CellOf(grid, rowOf(id), "SettingValue").FormattedValue)
            ProgramSession.Pump()

            Dim tracking = stored("Time Tracking")
            Assert.Equal(tracking = "1", shown("Time Tracking"))
            ClickTick(grid, rowOf("Time Tracking"), "SettingValue")
            Assert.Equal(If(tracking = "1", "0", "1"), stored("Time Tracking"))
            Assert.Equal(tracking <> "1", shown("Time Tracking"))

            Dim statuses = Rows("SELECT PrjStPhId, PrjStPhDe FROM prjstph ORDER BY PrjStPhId")
            Dim status = stored("Project Submit Status")
            Assert.Equal(CStr(statuses.Single(Function(r) CStr(r(0)) = status)(1)), shown("Project Submit Status"))
            Dim other = statuses.First(Function(r) CStr(r(0)) <> status)
            PickCell(view, rowOf("Project Submit Status"), "SettingValue", CStr(other(1)))
            LeaveRow(view, rowOf("Logging Days"), "SettingId")
            Assert.Equal(CStr(other(0)), stored("Project Submit Status"))
        Finally
            Close(settings)
            For Each r In saved
                Exec("UPDATE settings_instance SET SettingValue = @p1 WHERE SettingId = @p0", r(0), r(1))
            Next
        End Try
    End Sub

    ' A project setting typed into Company Settings > Project Settings from its ID column is saved; a wrong ID is
    ' refused once and the row can still be typed.
    <Fact>
    Public Sub CompanySettings_ProjectSettingTypedFromItsIdColumn_IsSaved()
        Dim settings = Open(Of frmCompanySettings)("btnCompanySettings")
        Try
            ProgramSession.Ui(Sub() settings.tnpInstance.SelectedPage = settings.tabProjectSettings)
            ProgramSession.Pump()
            Dim newRow = ProgramSession.Ui(Function() GridOf(settings.dgvProjectSettings).RowCount - 1)
            ProgramSession.Messages.Clear()
            TypeCell(settings.dgvProjectSettings, newRow, "ID", "abc")
            ProgramSession.Pump(1000)
            Assert.Equal({"Input string was not in a correct format."}, ProgramSession.Messages.ToArray())
            TypeCell(settings.dgvProjectSettings, newRow, "ID", "9")
            TypeCell(settings.dgvProjectSettings, newRow, "SettingValue", "typed")
            TypeCell(settings.dgvProjectSettings, newRow, "SettingId", Tag)   ' last: the grid is sorted by it
            LeaveRow(settings.dgvProjectSettings, 0, "SettingId")
            Assert.Equal("9|typed", CStr(Row("SELECT CONCAT_WS('|', ID, SettingValue) FROM settings_project WHERE SettingId = @p0", Tag)(0)))
        Finally
            Exec("DELETE FROM settings_project WHERE SettingId = @p0", Tag)
            Close(settings)
        End Try
    End Sub

    ' An error in a screen (here thrown once by a click on the Exceptions list's Refresh) is recorded by the program's
    ' own handler: the user is told, the error shows in the company's Exceptions list and in View Logs, and one deleted
    ' there leaves the system database.
    <Fact>
    Public Sub Exceptions_ErrorInAScreenIsListed_DeletedInList_LeavesTheSystemDatabase()
        Dim system = CaltaBex.modPrirolio.csPrirolioSystem
        Dim exceptions = Open(Of xucExceptions)("btnLocalExceptions")
        Dim thrown = False
        Dim failOnce As DevExpress.XtraBars.ItemClickEventHandler = Sub(s, e)
                                                                     If thrown Then Return
                                                                     thrown = True
                                                                     Fail(Tag)
                                                                 End Sub
        AddHandler exceptions.btnExceptionRefresh.ItemClick, failOnce
        Dim id As Object = Nothing
        Try
            ProgramSession.Messages.Clear()
            ClickItem(exceptions.btnExceptionRefresh)
            Assert.Contains("Exception ocurred, data will be sent to ALVARIA for evaluation.", ProgramSession.Messages)
            id = ScalarOn(system, "SELECT AlvariaExceptionsId FROM seiexceptions WHERE AlvariaExceptionsDetail LIKE CONCAT('%', @p0, '%')", Tag)
            Assert.NotNull(id)
            Assert.Equal("Unhandled Exception Thread|1|prirolio_demo", CStr(ScalarOn(system, "SELECT CONCAT_WS('|', AlvariaExceptionsForm, AddCoNu, Instance) FROM seiexceptions WHERE AlvariaExceptionsId = @p0", id)))
            Dim logs = Open(Of frmViewLogs)("btnViewLogs")
            Assert.Contains(Tag, ProgramSession.Ui(Function() logs.Controls.OfType(Of DevExpress.XtraEditors.MemoEdit)().Single().Text))
            Close(logs)
            ClickItem(exceptions.btnExceptionRefresh)
            ProgramSession.Ui(Sub()
                                  With exceptions.dgvExceptions
                                      Dim h = .LocateByValue("AlvariaExceptionsId", CInt(id))
                                      Assert.True(h >= 0)
                                      .ClearSelection() : .FocusedRowHandle = h : .SelectRow(h)
                                  End With
                                  exceptions.btnDelete.PerformClick()
                              End Sub)
            Assert.Equal(0L, CLng(ScalarOn(system, "SELECT COUNT(*) FROM seiexceptions WHERE AlvariaExceptionsId = @p0", id)))
            Close(exceptions)
        Finally
            RemoveHandler exceptions.btnExceptionRefresh.ItemClick, failOnce
            ScalarOn(system, "DELETE FROM seiexceptions WHERE AlvariaExceptionsDetail LIKE CONCAT('%', @p0, '%')", Tag)
        End Try
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Shared Sub Fail(message As String)
        Throw New InvalidOperationException(message)
    End Sub

    ' The hidden Prirolio Admin page (Ctrl+Shift+P, 2, 6) > SQL Updates: a statement typed in as a new row runs on
    ' Run SQL Update, and its result is recorded for the company and instance.
    <Fact>
    Public Sub SqlUpdates_StatementTypedIn_RunsAndItsResultIsRecorded()
        Dim system = CaltaBex.modPrirolio.csPrirolioSystem
        Dim main = ProgramSession.Main
        ProgramSession.Ui(Sub() main.Activate())
        Xdo("keydown ctrl keydown shift key p key 2 key 6 keyup shift keyup ctrl")
        ProgramSession.Pump()
        Assert.True(ProgramSession.Ui(Function() main.rpgPrirolioAdmin.Visible))
        ProgramSession.Ui(Sub() main.RibbonControl1.SelectedPage = main.rpgPrirolioAdmin)
        ClickItem(main.btnSqlUpdates)
        Dim f = ProgramSession.Find(Of frmSqlUpdates)()
        Assert.NotNull(f)
        Try
            Dim newRow = ProgramSession.Ui(Function() GridOf(f.dgvSqlUpdates).RowCount - 1)
            TypeCell(f.dgvSqlUpdates, newRow, "AlvariaSqlDesc", Tag)
            TypeCell(f.dgvSqlUpdates, newRow, "AlvariaSqlStatement", $"UPDATE sqlupdates SET AlvariaSqlNotes = 'ran' WHERE AlvariaSqlDesc = '{Tag}'")
            Dim id = ScalarOn(system, "SELECT AlvariaSqlId FROM sqlupdates WHERE AlvariaSqlDesc = @p0", Tag)
            Assert.NotNull(id)
            ClickItem(f.btnRunSqlUpdate)
            Assert.Equal("ran", CStr(ScalarOn(system, "SELECT AlvariaSqlNotes FROM sqlupdates WHERE AlvariaSqlId = @p0", id)))
            Assert.Equal("3|1|prirolio_demo", CStr(ScalarOn(system, "SELECT CONCAT_WS('|', AlvariaSqlStatus, AlvariaCompany, AlvariaInstance) FROM sqlupdateresults WHERE AlvariaSqlId = @p0", id)))
            Close(f)
        Finally
            ScalarOn(system, "DELETE r FROM sqlupdateresults r JOIN sqlupdates u ON u.AlvariaSqlId = r.AlvariaSqlId WHERE u.AlvariaSqlDesc = @p0", Tag)
            ScalarOn(system, "DELETE FROM sqlupdates WHERE AlvariaSqlDesc = @p0", Tag)
        End Try
    End Sub

    ' A grid's layout (here a column hidden in Cost Codes) is saved with the grid's layout row on closing, comes back
    ' on the next opening, and the layout is listed in Grid Layouts.
    <Fact>
    Public Sub GridLayout_SavedOnClosing_IsRestoredOnOpening()
        Dim codes = Open(Of frmCostAccLibrary)("btnCostAccLib")
        ProgramSession.Ui(Sub() codes.dgvCostAccLib.Columns("CmoCosAccLibNotes").Visible = False)
        Close(codes)
        Try
            codes = Open(Of frmCostAccLibrary)("btnCostAccLib")
            Assert.False(ProgramSession.Ui(Function() codes.dgvCostAccLib.Columns("CmoCosAccLibNotes").Visible))
            Dim layouts = Open(Of frmGridLayouts)("btnGridLayouts")
            Assert.True(ProgramSession.Ui(Function() layouts.dgvGridLayouts.LocateByValue("AlvariaGridName", "Cost Account Library") >= 0))
            Close(layouts)
        Finally
            ProgramSession.Ui(Sub() codes.dgvCostAccLib.Columns("CmoCosAccLibNotes").Visible = True)
            Close(codes)
        End Try
    End Sub
End Class
