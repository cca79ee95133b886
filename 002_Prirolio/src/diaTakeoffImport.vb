' Builds a check-box list of takeoff rows and writes the checked ones into the project's cost
' model, either as pay items or as cost items under one pay item. On load, importType chooses the
' column layout of dtPlanswiftImport. For "Pay Item" and "Work Item",
' modPlanswift.ImportItemsFromPS fills the table before the grid is bound to it. The caller must
' set importType, ImportFrom, PrjId, clsCostModel and, for cost items, PayItemId before the form
' loads or OK is pressed. Either OK button calls Import, which sends the rows to
' ImportSelectedPayItems or ImportSelectedCostItems, counts what was written and closes the dialog
' only when that count is above zero.
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports CaltaBex.CostModel
Imports CaltaBex.MySqlConnections
Imports CaltaBex.StandardModule
Imports CaltaBex.bidcrm
Imports CaltaBex.modAdmin
Imports CaltaBex.clsCostModel
Imports CaltaBex.modPrirolio
Imports CaltaBex.modPlanswift
Imports DevExpress.XtraGrid.Columns

Public Class diaTakeoffImport
    Public ImportFrom As String
    Public TemplateImport As Boolean = False
    ''' <summary>
    ''' Picks both the table layout in Load and the import routine in Import. "Template" builds
    ''' columns but fetches no rows, and Import has no branch for it.
    ''' </summary>
    Public importType As String
    ''' <summary>
    ''' Set to PrjId in Load for "Pay Item" and "Work Item" and stays 0 otherwise.
    ''' ImportSelectedPayItems uses it as the target project id.
    ''' </summary>
    Public importProject As Integer = 0
    ''' <summary>
    ''' Pay item that Import passes to ImportSelectedCostItems and that AddCostItemToLibrary
    ''' attaches new cost rows to.
    ''' </summary>
    Public PayItemId As Integer
    Public DS_TakeoffImport As New DataSet
    ''' <summary>
    ''' Every layout has a Boolean Import column with a default of True, so fetched rows start
    ''' checked.
    ''' </summary>
    Public dtPlanswiftImport As New DataTable
    Public PrjId As Integer
    ''' <summary>
    ''' Supplies DT_CmoPayMa, DT_CmoCosMa, WoId and the save methods, so it must be assigned before
    ''' Import runs.
    ''' </summary>
    Public clsCostModel As ClsPrjCmo
    Public mainForm As frmMaster

    Private Sub diaTakeoffImport_Load(sender As Object, e As EventArgs) Handles Me.Load
        Select Case importType
            Case "Template"
                With dtPlanswiftImport
                    .TableName = "PS_PayItems"
                    .Columns.Add("Import", Type.GetType("System.Boolean"))
                    .Columns("Import").DefaultValue = True
                    .Columns.Add("CmoPayLibId", Type.GetType("System.String"))
                    .Columns.Add("CmoPayCl", Type.GetType("System.String"))
                    .Columns.Add("CmoPayDe", Type.GetType("System.String"))
                    .Columns.Add("CmoPayUm", Type.GetType("System.String"))
                    .Columns.Add("Location", Type.GetType("System.String"))
                    .Columns.Add("ItemType", Type.GetType("System.String"))
                End With

            Case "Pay Item"
                With dtPlanswiftImport
                    .TableName = "PS_PayItems"
                    .Columns.Add("Import", Type.GetType("System.Boolean"))
                    .Columns("Import").DefaultValue = True
                    .Columns.Add("CmoPayLibId", Type.GetType("System.String"))
                    .Columns.Add("CmoPayCl", Type.GetType("System.String"))
                    .Columns.Add("CmoPayDe", Type.GetType("System.String"))
                    ' Only the "Pay Item" layout has CmoPayQt, and ImportSelectedPayItems reads it
                    ' from every checked row.
                    .Columns.Add("CmoPayQt", Type.GetType("System.Double"))
                    .Columns.Add("CmoPayUm", Type.GetType("System.String"))
                    .Columns.Add("Location", Type.GetType("System.String"))
                    .Columns.Add("ItemType", Type.GetType("System.String"))
                End With

                importProject = PrjId

                Select Case ImportFrom
                    Case "Planswift"
                        modPlanswift.ImportItemsFromPS(PrjId, importType, dtPlanswiftImport, "")
                End Select

            Case "Work Item"
                With dtPlanswiftImport
                    .TableName = "PS_CostItems"
                    .Columns.Add("Import", Type.GetType("System.Boolean"))
                    .Columns("Import").DefaultValue = True
                    .Columns.Add("CmoCosLibId", Type.GetType("System.String"))
                    .Columns.Add("CmoCosLibCostCode", Type.GetType("System.String"))
                    .Columns.Add("CmoCosMaDe", Type.GetType("System.String"))
                    .Columns.Add("CmoCosMaQ1", Type.GetType("System.Double"))
                    .Columns.Add("CmoCosMaQ1Um", Type.GetType("System.String"))
                    .Columns.Add("Location", Type.GetType("System.String"))
                    .Columns.Add("ItemType", Type.GetType("System.String"))
                End With
                ' The grid columns are defined for pay item fields. For cost items they are
                ' rebound by FieldName, so the same grid shows the cost code, description,
                ' CmoCosMaQ1 and its UM.
                With colCmoPayCl
                    .Caption = "Cost Code"
                    .FieldName = "CmoCosLibCostCode"
                End With
                With colCmoPayDe
                    .FieldName = "CmoCosMaDe"
                End With
                With colCmoPayQt
                    .FieldName = "CmoCosMaQ1"
                End With
                With colCmoPayUm
                    .FieldName = "CmoCosMaQ1Um"
                End With

                importProject = PrjId
                Select Case ImportFrom
                    Case "Planswift"
                        modPlanswift.ImportItemsFromPS(PrjId, importType, dtPlanswiftImport, "")
                End Select

        End Select

        ' Bound after the table is built and filled, so the grid picks up the final columns.
        grcPrjTakImport.DataSource = dtPlanswiftImport
        AddHandler dgvPrjTakImport.KeyDown, AddressOf modGridView.devGridDeleteKey
        dgvPrjTakImport.ExpandAllGroups()
    End Sub
    Private Sub Import()

        Dim importCount As Integer = 0
        ' Only the pay item path is wrapped in the wait form here, because ImportSelectedCostItems
        ' opens its own.
        Select Case importType
            Case "Pay Item"
                StartWaitForm("Prirolio", "Loading...")
                ImportSelectedPayItems(clsCostModel.DT_CmoPayMa, importCount)
                StopWaitForm()
            Case "Work Item"
                ImportSelectedCostItems(PayItemId, importCount)
        End Select


        ' The import routines raise importCount through ByRef. A count of zero leaves the dialog
        ' open with a warning.
        If importCount = 0 Then
            XtraMessageBox.Show("No items have been selected to import, please select items to import and try again.", "Planswift Import", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Me.DialogResult = DialogResult.OK
            XtraMessageBox.Show("Imported " & importCount & " items to your cost model.", "Planswift Import", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Creates one pay item per checked row. Rows linked to the cost library go through
    ''' ExecuteImportWorkTaskGroup, and the rest become plain rows added to dt. The next number is
    ''' taken from clsCostModel.DT_CmoPayMa, which is the table Import passes in as dt.
    ''' </summary>
    Public Sub ImportSelectedPayItems(ByRef dt As DataTable, ByRef importCount As Integer)
        Dim intPrjId As Integer = importProject
        Dim intWorkOrderId As Integer = clsCostModel.WoId
        ' Commits any value still open in the grid editor, such as a just-toggled Import box, so
        ' the loop reads it.
        dgvPrjTakImport.PostEditor()
        DT_CopiedPayItems.Clear()

        For Each row As DataRow In dtPlanswiftImport.Rows

            If row("Import") = True Then

                Dim intPayItemId As Integer

                Dim dblQty As Decimal = row("CmoPayQt")
                Dim strUM As String = row("CmoPayUm")
                ' Becomes an empty string when the cell is DBNull or blank, so the Length tests
                ' below write no client value.
                Dim strClient As String = If(IsDBNull(row.Item("CmoPayCl")) = False AndAlso String.IsNullOrEmpty(row.Item("CmoPayCl").ToString) = False, row.Item("CmoPayCl"), "")
                Dim strImportType As String = row("ItemType")
                ' A row marked "Cost DB Items" whose CmoPayLibId has no matching work task group
                ' takes the plain path instead. A DBNull id keeps the ItemType as read.
                If row("CmoPayLibId") IsNot DBNull.Value Then
                    If WorkTaskGroupExists(row("CmoPayLibId")) = False Then
                        strImportType = "Non-Cost DB Items"
                    End If
                End If

                Select Case strImportType

                    Case "Cost DB Items"
                        Try
                            ' The returned id feeds both the client update and the history entry.
                            intPayItemId = ExecuteImportWorkTaskGroup(row("CmoPayLibId"), intPrjId, intWorkOrderId, 1, dblQty, 0D, 0D)
                            EventNewValue = dblQty.ToString
                            If strClient.Length > 0 Then
                                ' Cut to 50 characters, so a 62-character value keeps only its
                                ' first 50.
                                If strClient.Length > 50 Then strClient = strClient.Substring(0, 50)
                                UpdateCmoPayCl(intPayItemId, strClient)
                            End If
                            AddEventHistory("Add Pay Item", "Added Pay Item to Project from Planswift " & GetPrjDesc(intPrjId, False), "Pay Item", intPayItemId, intPrjId, "", "", False)
                        Catch ex As Exception
                            ' A failing row skips the importCount increment below, so it is not
                            ' counted.
                            Continue For
                        End Try

                    Case "Non-Cost DB Items"
                        Dim NewMaRow As DataRow = dt.NewRow()

                        ' The next CmoPayNo is derived from the existing values in DT_CmoPayMa,
                        ' with UserPayItemIncrement passed for both trailing arguments.
                        NewMaRow.Item("CmoPayNo") = GetMaxValDT(clsCostModel.DT_CmoPayMa, "CmoPayNo", UserPayItemIncrement, UserPayItemIncrement)

                        NewMaRow.Item("CmoPayQt") = dblQty
                        NewMaRow.Item("CmoPayUm") = strUM
                        NewMaRow.Item("CmoPayLibId") = row.Item("CmoPayLibId")
                        If strClient.Length > 0 Then
                            If strClient.Length > 50 Then strClient = strClient.Substring(0, 50)
                            NewMaRow.Item("CmoPayCl") = strClient
                        End If
                        NewMaRow.Item("CmoPayDe") = row.Item("CmoPayDe")

                        dt.Rows.Add(NewMaRow)
                        ' The new row's CmoPayId is read only after UpdatePayItems has run on the
                        ' table the row was added to.
                        clsCostModel.UpdatePayItems()
                        intPayItemId = NewMaRow.Item("CmoPayId")


                End Select
                ' Raised for every checked row that reaches this point, whichever Case matched, or
                ' if none did.
                importCount += 1

            End If
        Next

    End Sub
    ''' <summary>
    ''' Adds cost items under the pay item CmoPayId, which is looked up with Rows.Find, so
    ''' DT_CmoPayMa needs a primary key. Rows without a library id go to InsertCostItems with their
    ''' description. Rows with one go to ExecuteCostItemTakeoff with the pay item's PrjMaId and
    ''' CorMaId and the row's quantity.
    ''' </summary>
    Public Sub ImportSelectedCostItems(ByVal CmoPayId As Integer, ByRef importCount As Integer)

        StartWaitForm("Prirolio", "Loading...")
        For Each row As DataRow In dtPlanswiftImport.Rows

            If row.Item("Import") = True Then
                ' Zero-quantity rows are skipped before counting, so they never add to
                ' importCount.
                If row.Item("CmoCosMaQ1") = 0 Then Continue For
                ' Counted before the pay item lookup, so a row still counts when CmoPayId is not
                ' found.
                importCount = importCount + 1
                Dim payItemRow As DataRow = clsCostModel.DT_CmoPayMa.Rows.Find(CmoPayId)
                If payItemRow Is Nothing = False Then
                    ' DBNull maps to 0. For example, "1234" becomes 1234 and goes to the takeoff
                    ' call, while DBNull or "0" both reach InsertCostItems with id 0.
                    Dim intCmoCosLibId As Integer = If(IsDBNull(row.Item("CmoCosLibId")), 0, CInt(row.Item("CmoCosLibId")))
                    If IsDBNull(row.Item("CmoCosLibId")) = True Then
                        InsertCostItems(clsCostModel.DT_CmoCosMa, clsCostModel.TA_CmoCosMa, payItemRow, clsCostModel.DR_PrjInfo, intCmoCosLibId,
                                              row.Item("CmoCosMaDe"), True)
                    Else
                        If intCmoCosLibId = 0 Then
                            InsertCostItems(clsCostModel.DT_CmoCosMa, clsCostModel.TA_CmoCosMa, payItemRow, clsCostModel.DR_PrjInfo, intCmoCosLibId,
                                              row.Item("CmoCosMaDe"), True)
                        Else
                            intCmoCosLibId = row.Item("CmoCosLibId")
                            Dim intCmoPayId As Integer = payItemRow("CmoPayId")
                            Dim intPrjMaId As Integer = payItemRow("PrjMaId")
                            Dim intCorMaId As Integer = payItemRow("CorMaId")
                            Dim dblCmoCosMaQ1 As Decimal = row.Item("CmoCosMaQ1")
                            CaltaBex.clsCostModel.ExecuteCostItemTakeoff(intCmoPayId, intCmoCosLibId, intPrjMaId, intCorMaId, dblCmoCosMaQ1)

                        End If
                    End If

                End If

            End If
        Next
        StopWaitForm()
    End Sub
    ''' <summary>
    ''' Creates a cost library entry from one grid row and saves it. It then adds a cost row under
    ''' PayItemId linked to that entry, saves the cost items and calls FillCostItems.
    ''' </summary>
    Private Sub AddCostItemToLibrary(ByVal row As DataRow)

        Dim strCostCode As String = row.Item("CmoCosLibCostCode")

        Dim CostItemId As Integer = 0
        Dim costCode As String = ""

        Dim NewMaRow As DataRow = clsCostModel.DT_CmoCosMa.NewRow()

        Dim strUm As String = row.Item("CmoCosMaQ1Um")
        Dim dblQty As Decimal = row.Item("CmoCosMaQ1")

        ' A UM longer than four characters is replaced by the UmId of the focused row in the UM
        ' library dialog when the user confirms with OK.
        If strUm.Length > 4 Then
            XtraMessageBox.Show("UM is not valid, please select a UM from Jet Bid.", "Planswift Import")
            Dim dia As New diaUserControl()
            Dim selectUm As New xucUmLibrary()
            selectUm.Parent = dia.pnlMain
            selectUm.Dock = DockStyle.Fill
            dia.ShowDialog()
            If dia.DialogResult = DialogResult.OK Then
                Dim rowCostItem As DataRow = selectUm.dgvUm.GetFocusedDataRow()
                strUm = rowCostItem.Item("UmId")
                NewMaRow.Item("CmoCosMaQ1") = dblQty
            Else
                XtraMessageBox.Show("UM was not selected, UM is set to LS.", "Planswift Import")
            End If
        Else
            NewMaRow.Item("CmoCosMaQ1") = dblQty
        End If
        NewMaRow.Item("CmoCosMaDe") = row.Item("CmoCosMaDe")

        Dim intCmoCosLibTde As Integer = 0
        Dim cosLibRow As DataRow = dtCostItemLibrary.NewRow

        cosLibRow.Item("CmoCosLibCc") = row.Item("CmoCosLibCostCode")
        cosLibRow.Item("CmoCosLibDe") = row.Item("CmoCosMaDe")
        cosLibRow.Item("CmoCosLibUm") = strUm
        costCode = strCostCode
        cosLibRow.Item("CmoCosLibTde") = intCmoCosLibTde

        ' The library id comes from GetMaxValue on CmoCosLibId of cmocoslib, with 10000 as the
        ' third argument.
        CostItemId = GetMaxValue("cmocoslib", "CmoCosLibId", 10000)
        cosLibRow.Item("CmoCosLibId") = CostItemId
        cosLibRow.Item("CmoCosLibCc") = costCode

        ' The library row is saved before the cost row receives CostItemId, so the cost row points
        ' to an entry that is already written.
        dtCostItemLibrary.Rows.Add(cosLibRow)
        UpdateCosLibrary()

        NewMaRow.Item("CmoCosLibId") = CostItemId

        NewMaRow.Item("CmoPayId") = PayItemId

        clsCostModel.DT_CmoCosMa.Rows.Add(NewMaRow)
        clsCostModel.UpdateCostItems()
        clsCostModel.FillCostItems()

    End Sub
    Private Sub UncheckSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UncheckSelectedToolStripMenuItem.Click
        CheckSelected(False)
    End Sub
    ''' <summary>
    ''' Sets Import on every row of the table, not only the rows selected in the grid. EndEdit
    ''' commits each change.
    ''' </summary>
    Private Sub CheckSelected(ByVal status As Boolean)
        For Each row In dtPlanswiftImport.Rows
            row.Item("Import") = status
            row.EndEdit()
        Next
    End Sub

    Private Sub CheckSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckSelectedToolStripMenuItem.Click
        CheckSelected(True)
    End Sub

    ''' <summary>
    ''' Cursor.Position is in screen coordinates, which is what the menu's Show(Point) takes, so the
    ''' menu opens at the pointer on a right-click.
    ''' </summary>
    Private Sub gvwTakeoffImport_MouseUp(sender As Object, e As MouseEventArgs)

        Dim nCursorX As Integer
        Dim nCursorY As Integer
        nCursorX = Cursor.Position.X
        nCursorY = Cursor.Position.Y
        Select Case e.Button
            Case MouseButtons.Right
                cmsTakeoffRightClick.Show(New Point(nCursorX, nCursorY))
        End Select

    End Sub

    ''' <summary>
    ''' DialogResult is set before Import runs. On success Import sets it again and closes the form.
    ''' </summary>
    Private Sub btnRibOk_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRibOk.ItemClick
        Me.DialogResult = DialogResult.OK
        Import()
    End Sub

    ''' <summary>
    ''' Closes without writing anything from dtPlanswiftImport to the cost model.
    ''' </summary>
    Private Sub btnRibCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRibCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub diaTakeoffImport_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Takes the same path as the ribbon OK button.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Import()
    End Sub
End Class
