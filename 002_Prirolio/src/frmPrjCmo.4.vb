' Editing commands for a project cost model with three levels: pay items, work tasks (cost rows)
' and resources, linked by the cmopayma_cmocosma and cmocosma_cmoresma relations. Most commands
' collect the rows selected in the focused detail view of grcPrjCmo and change their fields. They
' pass status or cost account changes down to child rows, then save through the clsCostModel
' update methods, parents before children. Commands that change pay item totals or links then call
' CalcPrjMaster. Library pay items are rows with PrjMaId 0, and syncing copies their prices and
' work tasks onto project pay items. CopyCostItems fills the copied tables that PasteWorkTasks
' reads, and the paste itself runs as a stored procedure on the server.
Imports System.ComponentModel
Imports DevExpress.Utils.Filtering
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex


Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

   Private copyType As Integer ' 0: Copy Pay Item Type 1: History Budget Item
   ''' <summary>
   ''' Holds the last library pay row matched by SyncPayItems, which is the source passed to
   ''' PastePayCostItems.
   ''' </summary>
   Private copiedPayRow As DataRow

    ''' <summary>
    ''' Opens the cost account form as a picker and applies the chosen account to whichever detail
    ''' view has focus. The refills at the end run on OK, Cancel and an unknown view, but an invalid
    ''' selection exits early and skips them.
    ''' </summary>
    Private Sub AssignCostAccounts()
        Using AssignCostAccountsDialog As New frmPrjCosAcc
            AssignCostAccountsDialog.pnlAnalytics.Visible = False
            AssignCostAccountsDialog.pgrDialog.Visible = True
            AssignCostAccountsDialog.dgvAccountCodes.OptionsSelection.MultiSelect = False
            AssignCostAccountsDialog.prjNu = curProject
            AssignCostAccountsDialog.Text = "Assign Cost Accounts"
            AssignCostAccountsDialog.dialogForm = True
            AssignCostAccountsDialog.grcPrjCmo = grcPrjCmo
            AssignCostAccountsDialog.btnSaveAndClose.Visibility = BarItemVisibility.Never
            AssignCostAccountsDialog.ShowDialog()
            If AssignCostAccountsDialog.DialogResult = Windows.Forms.DialogResult.OK Then
                If Not ValidateGridRow(AssignCostAccountsDialog.dgvAccountCodes, "Assign Cost Account", True) Then
                    Exit Sub
                Else
                    ' The picked account id is read from the focused row of the dialog's grid, so
                    ' single selection is forced on that grid above.
                    Dim selCostAccId As Integer = AssignCostAccountsDialog.dgvAccountCodes.GetFocusedRowCellValue(colCmoCosAccId)
                    Dim curView As DevExpress.XtraGrid.Views.Grid.GridView = grcPrjCmo.FocusedView
                    Select Case curView.Name
                        Case "dgvCmoPayMa"
                            Dim selectedRows As New ArrayList
                            ' Negative handles are group rows, so they are skipped. Rows are
                            ' gathered as DataRows first because handles can shift once edits
                            ' re-sort the view.
                            For Each rowHandle As Integer In curView.GetSelectedRows
                                If Not rowHandle < 0 Then
                                    selectedRows.Add(curView.GetDataRow(rowHandle))
                                End If
                            Next
                            Try
                                curView.BeginUpdate()
                                For rowIndex = 0 To selectedRows.Count - 1
                                    Dim curPayRow As DataRow = selectedRows(rowIndex)
                                    ' The pay item always takes the new account. Its work tasks
                                    ' and their resources only get it where they have none, so
                                    ' accounts already set lower down are kept.
                                    curPayRow("CmoCosAccId") = selCostAccId
                                    Dim childCostRows() As DataRow = curPayRow.GetChildRows("cmopayma_cmocosma")
                                    For Each childCostRow As DataRow In childCostRows
                                        If IsDBNull(childCostRow.Item("CmoCosAccId")) Then
                                            childCostRow.Item("CmoCosAccId") = selCostAccId
                                        End If
                                        Dim childResRows() As DataRow = childCostRow.GetChildRows("cmocosma_cmoresma")
                                        For Each childResRow As DataRow In childResRows
                                            If IsDBNull(childResRow.Item("CmoCosAccId")) Then
                                                childResRow.Item("CmoCosAccId") = selCostAccId
                                            End If
                                        Next
                                    Next
                                Next
                                curView.EndUpdate()
                            Finally
                            End Try
                            ' Saving runs pay items, then cost items, then resources, matching the
                            ' parent-to-child order of the edits.
                            clsCostModel.UpdatePayItems()
                            clsCostModel.UpdateCostItems()
                            clsCostModel.UpdateResources()
                        Case "dgvCmoCosMa"
                            Dim selectedRows As New ArrayList
                            For Each rowHandle As Integer In curView.GetSelectedRows
                                If Not rowHandle < 0 Then
                                    selectedRows.Add(curView.GetDataRow(rowHandle))
                                End If
                            Next
                            Try
                                curView.BeginUpdate()
                                For rowIndex = 0 To selectedRows.Count - 1
                                    Dim curCostRow As DataRow = selectedRows(rowIndex)
                                    ' A work task always gets the account. Its resources only get
                                    ' it where the field is still DBNull.
                                    curCostRow("CmoCosAccId") = selCostAccId
                                    Dim childResRows() As DataRow = curCostRow.GetChildRows("cmocosma_cmoresma")
                                    For Each childResRow As DataRow In childResRows
                                        If IsDBNull(childResRow.Item("CmoCosAccId")) Then
                                            childResRow.Item("CmoCosAccId") = selCostAccId
                                        End If
                                    Next
                                Next
                                curView.EndUpdate()
                            Finally
                            End Try
                            clsCostModel.UpdateCostItems()
                            clsCostModel.UpdateResources()
                        Case "dgvCmoResMa"
                            ' Resources have no children, so the account is simply written to
                            ' every selected row by the shared helper.
                            UpdateSelectedRows(curView, colCmoCosAccId.FieldName, selCostAccId, False, True)
                            clsCostModel.UpdateResources()
                        Case Else
                            XtraMessageBox.Show("Please Select a valid item and try again.")
                    End Select
                End If
            End If
        End Using
        FillCostAccounts()
        clsCostModel.FillCostTables()
    End Sub
    ''' <summary>
    ''' Reloads the cost account table, clearing it first only when ClearData is True.
    ''' </summary>
    Public Sub FillCostAccounts(Optional ByVal ClearData As Boolean = False)
        CaltaBex.FillDatatable(clsCostModel.dtCmoCosAcc, clsCostModel.taCmoCosAcc, ClearData)
    End Sub

    ''' <summary>
    ''' Sets CmoPaySt on each selected pay item and on all of its work tasks and their resources.
    ''' For example, suppressing one pay item with 2 tasks of 3 resources each changes 9 rows.
    ''' Nothing is saved here.
    ''' </summary>
    Private Sub PayItemStatus(ByVal newStatus As Integer, ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView)
        Dim rowHandles() As Integer = dgv.GetSelectedRows
        For rowIndex As Integer = 0 To dgv.GetSelectedRows.Count - 1
            Dim selectedRow As DataRow = dgv.GetDataRow(rowHandles(rowIndex))
            ' Handles that do not map to a DataRow, such as group rows, are skipped.
            If selectedRow Is Nothing Then Continue For
            selectedRow("CmoPaySt") = newStatus
            Dim childCostRows() As DataRow = selectedRow.GetChildRows("cmopayma_cmocosma")
            For Each childCostRow As DataRow In childCostRows
                childCostRow("CmoPaySt") = newStatus
                Dim childResRows() As DataRow = childCostRow.GetChildRows("cmocosma_cmoresma")
                For Each childResRow As DataRow In childResRows
                    childResRow("CmoPaySt") = newStatus
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same cascade as PayItemStatus, one level down: each selected work task and its resources get
    ''' the new status.
    ''' </summary>
    Private Sub CostItemStatus(ByVal newStatus As Integer, ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView)
        With dgv
            Dim rowHandles() As Integer = .GetSelectedRows
            For rowIndex As Integer = 0 To .GetSelectedRows.Count - 1
                Dim selectedRow As DataRow = .GetDataRow(rowHandles(rowIndex))
                If selectedRow Is Nothing Then Continue For
                selectedRow("CmoPaySt") = newStatus
                Dim childResRows() As DataRow = selectedRow.GetChildRows("cmocosma_cmoresma")
                For Each childResRow As DataRow In childResRows
                    childResRow("CmoPaySt") = newStatus
                Next
            Next
        End With
    End Sub

    ''' <summary>
    ''' Only works from the resource view. Answering Yes applies the status to every resource row in
    ''' the project that shares a selected row's CmoResLiId. Answering No changes only the selected
    ''' rows.
    ''' </summary>
    Private Sub ResourceStatus(ByVal newStatus As Integer, ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView)
        If dgv.Name = dgvCmoResMa.Name Then
            If XtraMessageBox.Show("Do you want to Suppress all Resource Instances in Project?", "Suppress Resources", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                With dgv
                    Dim rowHandles() As Integer = .GetSelectedRows
                    For rowIndex As Integer = 0 To .GetSelectedRows.Count - 1
                        Dim selectedRow As DataRow = .GetDataRow(rowHandles(rowIndex))
                        If selectedRow Is Nothing Then Continue For
                        Dim resId As Integer = selectedRow("CmoResLiId")
                        ' This loop scans the whole DT_CmoResMa table for each selected row, so it
                        ' also reaches instances under pay items that are not shown.
                        For Each resRow In clsCostModel.DT_CmoResMa.Rows
                            If resRow("CmoResLiId") = resId Then
                                resRow("CmoPaySt") = newStatus
                            End If
                        Next

                    Next
                End With

            Else
                With dgv
                    Dim rowHandles() As Integer = .GetSelectedRows
                    For rowIndex As Integer = 0 To .GetSelectedRows.Count - 1
                        Dim selectedRow As DataRow = .GetDataRow(rowHandles(rowIndex))
                        If selectedRow Is Nothing Then Continue For
                        selectedRow("CmoPaySt") = newStatus
                    Next
                End With
            End If
        Else
            XtraMessageBox.Show("Resource Item is not selected, please select a Resource and try again.", "Suppress Resources", MessageBoxButtons.OK)
        End If
    End Sub
    ''' <summary>
    ''' Scales a resource quantity in step with a new work task quantity. It keeps the ratio to
    ''' oldCostQty, which must be nonzero or the Decimal division throws. Example: resource 6, old
    ''' cost 3 gives factor 2, and a new cost of 5 gives 10.
    ''' </summary>
    Private Sub FactorQtys(ByVal resRow As DataRow, ByVal costQty As Decimal)
        Dim oldResQty As Decimal = resRow("CmoResQty")
        Dim factor As Decimal = oldResQty / oldCostQty
        Dim newResQty As Decimal = costQty * factor
        ' The result is written as text formatted to eight decimal places.
        resRow("CmoResQty") = newResQty.ToString("n8")
    End Sub
    ''' <summary>
    ''' Marks the copy as a history item (copyType 1) before adding the copied pay item.
    ''' </summary>
    Private Sub CopyPayHistoryItem(ByVal cmoPayItemId As Integer)
        copyType = 1

        AddCopiedPayItems(cmoPayItemId, True)

    End Sub
    ''' <summary>
    ''' Builds the work task clipboard from the selected rows of the focused view. The task list is
    ''' cleared first. Each task's parent pay row is then loaded into DT_CopiedPayItems with
    ''' clearing turned off.
    ''' </summary>
    Private Sub CopyCostItems()
        DT_CopiedCostItems.Clear()
        Dim curView As DevExpress.XtraGrid.Views.Grid.GridView = grcPrjCmo.FocusedView
        Dim SelCostRows As New ArrayList
        For Each rowHandle As Integer In curView.GetSelectedRows
            If Not rowHandle < 0 Then
                SelCostRows.Add(curView.GetDataRow(rowHandle))
            End If
        Next
        Try
            curView.BeginUpdate()
            For rowIndex = 0 To SelCostRows.Count - 1
                Dim SourceRow As DataRow = SelCostRows(rowIndex)
                Dim selectedRow As DataRow = SourceRow
                ' The select text is reset before each load so the loader starts from the base
                ' copied work task query.
                TA_CopiedCostItems.SelectCommand.CommandText = sqlCopiedCostItems
                CostModel.LoadCopiedCostItemsByCostItem(selectedRow("CmoCosMaId"))
                ' The id is forced through CInt, so only an integer goes into the concatenated
                ' SQL.
                sqlCopiedPayItems = "SELECT * FROM cmopayma WHERE CmoPayId=" & CInt(selectedRow("CmoPayId"))
                TA_CopiedPayItems.SelectCommand.CommandText = sqlCopiedPayItems
                FillDatatable(DT_CopiedPayItems, TA_CopiedPayItems, False)
            Next
        Finally
            curView.EndUpdate()
        End Try
    End Sub
    ''' <summary>
    ''' Moves the selected work tasks under a pay item the user picks. It only runs from the work
    ''' task view.
    ''' </summary>
    Private Sub MoveCostItems()
        If grcPrjCmo.FocusedView.Name = "dgvCmoCosMa" Then
            Dim KeepPayItems As Boolean = False
            ' A No answer sets the flag to True, and the flag is what allows removing source pay
            ' items left empty further down.
            If XtraMessageBox.Show("Do you want to keep Pay Items?", "Move Work Tasks", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                KeepPayItems = True
            End If
            'load payitem information
            Dim PayItemIdLKUP As Integer = 0
            ' PayItemDialog returns the picked pay item id through its second argument, and 0
            ' means nothing was picked.
            PayItemDialog(curProject, PayItemIdLKUP)
            If PayItemIdLKUP = 0 Then
                Exit Sub
            Else
                Dim PayItemRow As DataRow = clsCostModel.DT_CmoPayMa.Rows.Find(PayItemIdLKUP)
                ' A locked target gets one chance to be unlocked by PayItemLockCheck. If it is
                ' still locked afterwards, the move is abandoned before any row changes.
                If PayItemRow("CmoPayUpLock") = True Then
                    CostModel.PayItemLockCheck(PayItemRow, clsCostModel.DR_PrjInfo, "")

                    If PayItemRow("CmoPayUpLock") = True Then
                        Exit Sub
                    End If
                End If
            End If
            Dim curView As DevExpress.XtraGrid.Views.Grid.GridView = grcPrjCmo.FocusedView
            Dim rowhandles() As Integer = curView.GetSelectedRows
            For rowindex = 0 To curView.GetSelectedRows.Count - 1
                Dim selectedRow As DataRow = curView.GetDataRow(rowhandles(rowindex))
                ' The old parent is read before CmoPayId changes, because afterwards the relation
                ' points at the new pay item.
                Dim currentPayRow As DataRow = selectedRow.GetParentRow("cmopayma_cmocosma")
                selectedRow("CmoPayId") = PayItemIdLKUP
                ' The source pay item is deleted once it has no work tasks left.
                If KeepPayItems = True AndAlso currentPayRow.GetChildRows("cmopayma_cmocosma").Length = 0 Then currentPayRow.Delete()
            Next
            ' Cost items are saved before pay items, so moved tasks are stored under their new pay
            ' item before any emptied pay item's deletion is saved.
            clsCostModel.UpdateCostItems()
            clsCostModel.UpdatePayItems()
            clsCostModel.CalcPrjMaster(False, "", False)
        Else
            XtraMessageBox.Show("Please Select a Work Task", "Move Work Tasks", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    ''' <summary>
    ''' Refreshes project pay items from library pay items (PrjMaId 0) with the same client number
    ''' CmoPayCl. "All" only touches pay items that have no work tasks and do have CmoPayLibId.
    ''' "Selected" replaces the work tasks of each selected pay item.
    ''' </summary>
    Private Sub SyncPayItems(Optional ByVal SyncType As String = "All")
        StartWaitForm("Sync Pay Items", "Loading...")
        'load Library Pay Items
        Dim ds As New DataSet
        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter
        Dim sqlMarkups As String = "Select * FROM cmopayma WHERE PrjMaId=0"
        ' The library rows are loaded once into dt through da. The same adapter is reused below
        ' with a CmoPayCl filter added for each pay item.
        LoadData(ds, dt, da, sqlMarkups, "cmopayitemsync", True)
        'check the type of sync to perform
        Select Case SyncType
            Case "All"
                For Each payRow In clsCostModel.DT_CmoPayMa.Rows

                    Dim childCostRows() As DataRow = payRow.GetChildRows("cmopayma_cmocosma")
                    If childCostRows.Length = 0 Then
                        If IsDBNull(payRow("CmoPayLibId")) Then
                            Continue For
                        Else
                            Dim librarypayUp As Decimal = 0
                            'get price
                            If IsDBNull(payRow("CmoPayLibId")) Then
                            Else
                                ' The library row is found by this pay item's CmoPayLibId.
                                Dim LibPayRow As DataRow = clsEstLibCostModel.DT_CmoPayMa.Rows.Find(payRow("CmoPayLibId"))
                                If IsNothing(LibPayRow) Then
                                Else
                                    librarypayUp = LibPayRow("CmoPayUp")
                                    payRow("CmoPayUp") = librarypayUp
                                    ' Total is library unit price times quantity, rounded to 8
                                    ' places. For example, 12.5 × 4 gives 50.
                                    Dim librarytot As Decimal = librarypayUp * payRow("CmoPayQt")
                                    payRow("CmoPayTot") = Math.Round(librarytot, 8)
                                    clsCostModel.UpdatePayItems()
                                End If
                            End If
                            'check for copied pay items
                            dt.Clear()
                            ' The base query's WHERE clause is extended, and the parameter is
                            ' cleared and re-added, so each pay item is looked up by its own
                            ' client number.
                            da.SelectCommand.CommandText = sqlMarkups & " AND CmoPayCl=@CmoPayCl"
                            da.SelectCommand.Parameters.Clear()
                            da.SelectCommand.Parameters.AddWithValue("@CmoPayCl", payRow("CmoPayCl"))
                            FillDatatable(dt, da, False)
                            ' Exactly one library row is synced; two or more are reported; no
                            ' matching row leaves this pay item as it is.
                            Select Case dt.Rows.Count
                                Case 0
                                Case 1
                                    copiedPayRow = dt.Rows(0)
                                    librarypayUp = copiedPayRow("CmoPayUp")
                                    payRow("CmoPayUp") = librarypayUp
                                    Dim Total As Decimal = librarypayUp * payRow("CmoPayQt")
                                    payRow("CmoPayTot") = Math.Round(Total, 8)
                                    payRow("TdeId") = copiedPayRow("TdeId")
                                    ' The price is saved before pasting so the copied work tasks
                                    ' attach to a stored pay row.
                                    clsCostModel.UpdatePayItems()
                                    'paste work items (Cost Items and resources to payrow)
                                    CostModel.LoadCopiedCostItemsByPayItem(copiedPayRow("CmoPayId"))
                                    clsCostModel.PastePayCostItems(copiedPayRow, payRow)
                                Case Is >= 2
                                    ' The wait form is closed around each message box and started
                                    ' again afterwards, this time with the "Prirolio" caption.
                                    StopWaitForm()
                                    XtraMessageBox.Show("More than one Pay Item with the Client No.: " & payRow("CmoPayCl") & " exists in Library, Unable to Sync the row.", "Pay Item Sync", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    StartWaitForm("Prirolio", "Loading...")
                            End Select
                        End If
                    End If
                Next
            Case "Selected"
                ' This branch always reads the pay item grid, whatever view has focus.
                Dim curView As DevExpress.XtraGrid.Views.Grid.GridView = dgvCmoPayMa
                Dim selectedRows As New ArrayList
                For Each rowHandle As Integer In curView.GetSelectedRows
                    If Not rowHandle < 0 Then
                        selectedRows.Add(curView.GetDataRow(rowHandle))
                    End If
                Next
                Try
                    curView.BeginUpdate()
                    For rowIndex = 0 To selectedRows.Count - 1
                        Dim currentPayRow As DataRow = selectedRows(rowIndex)
                        Dim selectedRow As DataRow = currentPayRow
                        If IsNothing(selectedRow) Then
                            Continue For
                        Else

                            ' A pay item without a library link is reported and skipped, and the
                            ' loop carries on with the next row.
                            If IsDBNull(selectedRow("CmoPayLibId")) Then
                                StopWaitForm()
                                XtraMessageBox.Show(selectedRow("CmoPayDe") & " has no Library Pay Item assigned.", "Sync Pay Item with Library")
                                StartWaitForm("Prirolio", "Loading...")
                                Continue For
                            Else
                                Dim childRows() As DataRow = selectedRow.GetChildRows("cmopayma_cmocosma")

                                ' Existing work tasks are deleted and saved before the library
                                ' ones are pasted, so the pay item ends up with only the library's
                                ' tasks.
                                If childRows.Count = 0 Then
                                Else
                                    'delete child rows
                                    For Each row As DataRow In selectedRow.GetChildRows("cmopayma_cmocosma")
                                        row.Delete()
                                    Next
                                    clsCostModel.UpdateCostItems()
                                End If
                                dt.Clear()
                                da.SelectCommand.CommandText = sqlMarkups & " AND CmoPayCl=@CmoPayCl"
                                da.SelectCommand.Parameters.Clear()
                                da.SelectCommand.Parameters.AddWithValue("@CmoPayCl", selectedRow("CmoPayCl"))
                                FillDatatable(dt, da, False)
                                Select Case dt.Rows.Count
                                    Case 0
                                    Case 1
                                        copiedPayRow = dt.Rows(0)
                                        selectedRow("CmoPayUp") = copiedPayRow("CmoPayUp")
                                        ' Here the total is the unit price times quantity, without
                                        ' the rounding used in the "All" branch.
                                        selectedRow("CmoPayTot") = copiedPayRow("CmoPayUp") * selectedRow("CmoPayQt")
                                        'paste work items (Cost Items and resources to payrow)
                                        CostModel.LoadCopiedCostItemsByPayItem(copiedPayRow("CmoPayId"))
                                        clsCostModel.PastePayCostItems(copiedPayRow, selectedRow)
                                    Case Is >= 2
                                        StopWaitForm()
                                        XtraMessageBox.Show("More than one Pay Item with the Client No.: " & selectedRow("CmoPayCl") & " exists in Library, Unable to Sync the row.", "Pay Item Sync", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        StartWaitForm("Prirolio", "Loading...")
                                End Select
                            End If
                        End If
                    Next
                Finally
                    curView.EndUpdate()
                End Try
        End Select
        ' A final save and project recalculation run after either branch, even when no rows
        ' matched.
        clsCostModel.UpdatePayItems()
        clsCostModel.CalcPrjMaster(False, "", False)
        StopWaitForm()
    End Sub
    ''' <summary>
    ''' Adds one pay item of the given type to the current project. The number prompt defaults to
    ''' the value GetMaxValDT returns for CmoPayNo with the user's increment.
    ''' </summary>
    Private Sub NewPayItem(ByVal type As Integer)
        Dim PayItemNo As Integer
        Dim PayItemDe As String

        Try
            ' Input that CInt cannot convert, including a blank entry, shows a message and adds
            ' nothing.
            PayItemNo = CInt(XtraInputBox.Show("Pay Item Number: ", "New Pay Items", GetMaxValDT(clsCostModel.DT_CmoPayMa, "CmoPayNo", UserPayItemIncrement, UserPayItemIncrement)))
        Catch ex As Exception
            XtraMessageBox.Show("Please enter a number for Pay Item Number", "New Pay Item")
            Exit Sub
        End Try

        PayItemDe = XtraInputBox.Show("Pay Item Description: ", "New Pay Items", "")

        Dim PayItemRow As DataRow
        PayItemRow = clsCostModel.DT_CmoPayMa.NewRow
        PayItemRow("CmoPayNo") = PayItemNo
        PayItemRow("CmoPaySuId") = DBNull.Value
        PayItemRow("PrjMaId") = curProject
        ' CorMaId stays 0 except in cost model type 2, where it takes woId.
        PayItemRow("CorMaId") = 0
        PayItemRow("PayItemType") = type
        PayItemRow("CmoPaySt") = defCmoPaySt
        PayItemRow("CmoPayDe") = PayItemDe
        Select Case costModelType
            Case 2
                PayItemRow("CorMaId") = woId
		End Select
        clsCostModel.DT_CmoPayMa.Rows.Add(PayItemRow)
        clsCostModel.UpdatePayItems()
        clsCostModel.CalcPrjMaster(False, "", False)
    End Sub
    ''' <summary>
    ''' Copies each work task listed in DT_CopiedCostItems onto payRow, using the
    ''' Prirolio_CopyWorkTask stored procedure, one connection per task. Local tables are not
    ''' refilled here.
    ''' </summary>
    Private Sub PasteWorkTasks(ByVal payRow As DataRow)
        For Each workTaskRow As DataRow In DT_CopiedCostItems.Rows
            ' With no target pay row, every task is skipped.
            If payRow Is Nothing Then Continue For
            Call StartWaitForm("Pasting Work Tasks", "Loading...")

            Using conn As New MySqlConnection(csPrirolio)
                conn.Open()

                Dim cmd As New MySqlCommand("Prirolio_CopyWorkTask", conn)
                cmd.CommandType = CommandType.StoredProcedure

                cmd.Parameters.AddWithValue("@p_SourceWorkTaskId", workTaskRow("CmoCosMaId"))
                cmd.Parameters.AddWithValue("@p_TargetPayItemId", payRow("CmoPayId"))
                cmd.Parameters.AddWithValue("@p_ProjectId", curProject)
                ' woId is passed as the estimate id, and curUser records who made the copy.
                cmd.Parameters.AddWithValue("@p_EstimateId", woId)

                cmd.Parameters.AddWithValue("@p_UserId", curUser)

                Try
                    cmd.ExecuteNonQuery()
                    Call StopWaitForm()
                Catch ex As Exception
					Call StopWaitForm()
                    XtraMessageBox.Show("Error copying Work Task: " & ex.Message, "Paste Work Task", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End Using
        Next
    End Sub

End Class
