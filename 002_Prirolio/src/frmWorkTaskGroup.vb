' Edits work task groups and the tasks inside each group in one master-detail grid, and can push
' the groups into PlanSwift as pay items. Group rows and their joined task rows are held in two
' DataTables that share adapters with the save routines. On load, the tables are filled and placed
' in one DataSet linked by the "worktasks" relation, and the grid is bound to the group table.
' Edits and deletions in either grid view are written back through UpdateDatatable. Added tasks
' are inserted with direct SQL and then reloaded. The form reloads both tables every time it is
' activated.
Imports DevExpress.XtraEditors
Imports CaltaBex
Imports bc = CaltaBex.modPrirolio
Imports cdb = CaltaBex.modCostDB
Public Class frmWorkTaskGroup
    ''' <summary>
    ''' Holds both tables so the "worktasks" relation can link group Id to task WorkTaskGroupId for
    ''' the detail level.
    ''' </summary>
    Dim dsWorkTaskGroup As New DataSet
    Dim dtWorkTaskGroup As New DataTable
    Dim taWorkTaskGroup As New MySqlConnector.MySqlDataAdapter
    Dim dtWorkTaskGroupTasks As New DataTable
    Dim taWorkTaskGroupTasks As New MySqlConnector.MySqlDataAdapter
    Dim GridId As Integer

    Public Sub New()
        InitializeComponent()
        ' The load routine has no Handles clause, so it is attached here.
        AddHandler Me.Load, AddressOf frmWorkTaskGroup_Load
    End Sub

    ''' <summary>
    ''' The first call finds no columns and builds each table's schema through LoadDataTable. Later
    ''' calls refill the existing tables through the same adapters, which keeps the columns the
    ''' DataSet relation refers to.
    ''' </summary>
    Private Sub FillWorkTaskGroups()
        ' Empties the task rows so the refill below replaces them instead of adding to them.
        dtWorkTaskGroupTasks.Clear()
        dtWorkTaskGroupTasks.Clear()
        Dim SqlWorkTaskGroup = "SELECT * FROM worktask_group"
        With dtWorkTaskGroup
            If .Columns.Count = 0 Then
                LoadDataTable(dtWorkTaskGroup, taWorkTaskGroup, SqlWorkTaskGroup, True)
                With dtWorkTaskGroup
                    ' Defaults are set only when the schema is first built. New rows added in the
                    ' grid then start with CostSource 1 and Active 1.
                    .Columns("CostSource").DefaultValue = 1
                    .Columns("Active").DefaultValue = 1
                End With
            Else
                FillDatatable(dtWorkTaskGroup, taWorkTaskGroup)
            End If

        End With
        ' Joins the task library so each task row shows its description, unit, trade and other
        ' library fields next to its group link. Saves use only the base worktask_group_tasks
        ' query.
        Dim SqlWorkTaskGroupTasks = "SELECT wgt.Id,wgt.WorkTaskGroupId,wgt.WorkTaskId,wgt.ParentQtyRatio,wgt.Sequence,wgt.Notes,
wt.CmoCosLibDe,wt.CmoCosLibUm,wt.CmoCosLibTde,wt.CmoCostLibAddCoId,wt.CmoCostLibCrew,wt.CmoCostEqp,
wt.CmoCosLibQ1Hr,wt.CmoCosSource,wt.ProductionSource,wt.CmoCosLibNo

 FROM worktask_group_tasks wgt

JOIN cmocoslib wt ON wt.CmoCosLibId=wgt.WorkTaskId"
        With dtWorkTaskGroupTasks
            If .Columns.Count = 0 Then
                LoadDataTable(dtWorkTaskGroupTasks, taWorkTaskGroupTasks, SqlWorkTaskGroupTasks, True)
            Else
                FillDatatable(dtWorkTaskGroupTasks, taWorkTaskGroupTasks, False)

            End If

        End With
    End Sub
    ''' <summary>
    ''' Opens the trade setup as a dialog. The trade focused there on OK supplies the TdeId, which
    ''' is written into TradeId on every selected group row before saving.
    ''' </summary>
    Private Sub btnUpdateTrade_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateTrade.ItemClick
        Dim frm As New frmTdeSetup
        frm.Text = "Trade Setup"
        frm.formType = "Dialog"
        frm.Width = 900
        frm.Height = 600
        frm.ShowDialog()
        If frm.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            frm.Dispose()
            Exit Sub
        End If
        Dim dr As DataRow = frm.tlsTrades.GetFocusedDataRow
        Dim id As Integer = dr.Item("TdeId")
        frm.Dispose()
        ' Changes go into the grid rows first, so the save below sees them as modified rows.
        UpdateSelectedRows(dgvWorkTaskGroup, "TradeId", id, False, True)

        Try
            UpdateWorkTaskGroup()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dgvWorkTaskGroup_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvWorkTaskGroup.RowUpdated
        UpdateWorkTaskGroup()

    End Sub
    Private Sub UpdateWorkTaskGroup()
        Dim sql As String = "SELECT * FROM worktask_group"

        ' The tables are reloaded only when the save reports success, so the grid then shows the
        ' stored rows.
        If UpdateDatatable(dtWorkTaskGroup, taWorkTaskGroup, sql) Then
            FillWorkTaskGroups()

        End If
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        FillWorkTaskGroups()

    End Sub

    ''' <summary>
    ''' Each committed edit of a task row is saved at once.
    ''' </summary>
    Private Sub dgvWorkTask_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvWorkTask.RowUpdated
        UpdateWorkTaskGroupTasks()

    End Sub
    ''' <summary>
    ''' Saves task rows against the base table. The result is not checked and nothing is reloaded
    ''' afterwards.
    ''' </summary>
    Private Sub UpdateWorkTaskGroupTasks()
        Dim sql = "SELECT * FROM worktask_group_tasks"
        UpdateDatatable(dtWorkTaskGroupTasks, taWorkTaskGroupTasks, sql)
    End Sub

    Private Sub btnSaveAndClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveAndClose.ItemClick
        ' Closing the editor and committing the focused row in both views raises RowUpdated. That
        ' saves any pending edit before the form closes.
        dgvWorkTaskGroup.CloseEditor()
        dgvWorkTaskGroup.UpdateCurrentRow()
        dgvWorkTask.CloseEditor()
        dgvWorkTask.UpdateCurrentRow()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lets the user tick several library tasks. Each ticked task is inserted into the focused
    ''' group with ParentQtyRatio 1 and empty notes. The form reloads the task rows once all inserts
    ''' are done.
    ''' </summary>
    Private Sub btnAddWorkTask_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddWorkTask.ItemClick
        Using frm As New frmWorkTasks
            frm.Text = "Add Work Task"
            frm.formType = "Dialog"
            frm.Width = 900
            frm.Height = 600
            frm.dgvCostItemLibrary.OptionsSelection.MultiSelect = True
            frm.dgvCostItemLibrary.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
            frm.ShowDialog()
            If frm.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            Dim drs = GetSelectedGridRows(frm.dgvCostItemLibrary)


            Dim sql As String =
                "INSERT INTO worktask_group_tasks (WorkTaskGroupId,WorkTaskId,ParentQtyRatio,Sequence,Notes) " &
                               "VALUES (@WorkTaskGroupId,@WorkTaskId,@ParentQtyRatio,@Sequence,@Notes)"
            ' The starting sequence is the highest Sequence already in the focused group's tasks.
            Dim Seq = GetMaxSequence(grcWorkTaskGroup)
            Using conn = New MySqlConnector.MySqlConnection(bc.csPrirolio)
                conn.Open()
                For Each dr In drs

                    ' Each selected row gets its own command, and all of them share the one open
                    ' connection.
                    Using cmd As New MySqlConnector.MySqlCommand(sql, conn)

                        cmd.Parameters.Add("@WorkTaskGroupId", MySqlConnector.MySqlDbType.Int32)
                        cmd.Parameters.Add("@WorkTaskId", MySqlConnector.MySqlDbType.Int32)
                        cmd.Parameters.Add("@ParentQtyRatio", MySqlConnector.MySqlDbType.Decimal)
                        cmd.Parameters.Add("@Sequence", MySqlConnector.MySqlDbType.Int32)
                        cmd.Parameters.Add("@Notes", MySqlConnector.MySqlDbType.VarChar)

                        Dim CmoCosLibId As Integer = dr.Item("CmoCosLibId")
                        Dim CmoCosLibDe As String = dr.Item("CmoCosLibDe")
                        Dim ParentQtyRatio As Decimal = 1
                        ' A library row without a Sequence takes the previous value plus 10. A row
                        ' with its own Sequence uses that value, and it becomes the base for the
                        ' next row. For example, if the group's highest is 30 and three rows have
                        ' no Sequence, they get 40, 50 and 60. If the second row has 5, the
                        ' results are 40, 5 and 15.
                        Seq = If(dr.Item("Sequence") Is DBNull.Value, Seq + 10, dr.Item("Sequence"))
                        Dim Notes = ""
                        cmd.Parameters("@WorkTaskGroupId").Value = dgvWorkTaskGroup.GetFocusedRowCellValue("Id")
                        cmd.Parameters("@WorkTaskId").Value = CmoCosLibId
                        cmd.Parameters("@ParentQtyRatio").Value = ParentQtyRatio
                        cmd.Parameters("@Sequence").Value = Seq
                        cmd.Parameters("@Notes").Value = Notes
                        cmd.ExecuteNonQuery()
                        ' After the loop, the clipboard holds the description of the last inserted
                        ' task.
                        Clipboard.SetText(CmoCosLibDe)
                    End Using

                Next
            End Using

            ' Only the task table is reloaded; the group rows are unchanged by the inserts.
            FillDatatable(dtWorkTaskGroupTasks, taWorkTaskGroupTasks, False)
        End Using

    End Sub
    ''' <summary>
    ''' Returns the largest Sequence among the detail rows of the focused master row. Nulls are
    ''' skipped. It returns 0 when there is no GridView, no detail view, or no numbered rows. For
    ''' example, the values 10, null and 30 give 30.
    ''' </summary>
    Private Function GetMaxSequence(ByVal grid As DevExpress.XtraGrid.GridControl,
                                Optional ByVal relationIndex As Integer = 0) As Integer
        Dim view = TryCast(grid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        If view Is Nothing Then Return 0

        Dim rowHandle = view.FocusedRowHandle
        ' DevExpress creates a detail view only for an expanded master row, so the row is expanded
        ' before GetDetailView.
        view.ExpandMasterRow(rowHandle)

        Dim detailView = TryCast(view.GetDetailView(rowHandle, relationIndex), DevExpress.XtraGrid.Views.Grid.GridView)
        If detailView Is Nothing Then Return 0

        Dim maxSeq As Integer = 0
        For i As Integer = 0 To detailView.RowCount - 1
            Dim val = detailView.GetRowCellValue(i, "Sequence")
            If val IsNot Nothing AndAlso val IsNot DBNull.Value Then
                Dim num = Convert.ToInt32(val)
                If num > maxSeq Then maxSeq = num
            End If
        Next

        Return maxSeq
    End Function

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        ' Acts on whichever view has focus, so this deletes either group rows or task rows. The
        ' matching RowDeleted handler then saves the change.
        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = grcWorkTaskGroup.FocusedView
        gv.DeleteSelectedRows()
    End Sub

    Private Sub dgvWorkTask_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvWorkTask.RowDeleted
        UpdateWorkTaskGroupTasks()
    End Sub

    ''' <summary>
    ''' Each selected group is duplicated by its Id, and both tables are reloaded once after all the
    ''' copies.
    ''' </summary>
    Private Sub btnDuplicate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDuplicate.ItemClick
        Dim drs = GetSelectedGridRows(dgvWorkTaskGroup)
        For Each dr In drs
            Dim wtgId As Integer = dr.Item("Id")
            ExecuteDuplicateWorkTaskGroup(wtgId)
        Next
        FillWorkTaskGroups()
        dgvWorkTaskGroup.ExpandAllGroups()
    End Sub

    Private Sub dgvWorkTaskGroup_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvWorkTaskGroup.RowDeleted
        UpdateWorkTaskGroup()

    End Sub

    Private Sub frmWorkTaskGroup_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SaveGridLayout(dgvWorkTaskGroup, GridId, False)
    End Sub


    ''' <summary>
    ''' Builds a PlanSwift tree under the storage's Templates folder. It uses a "Prirolio-" plus
    ''' company name folder, then one folder per trade, then one item per group. Missing folders and
    ''' items are created. Every group with a matching trade then has its pay item synced through
    ''' SyncPlanswiftPayItem, whether it was new or already there.
    ''' </summary>
    Public Sub SyncPlanswiftWorkTaskGroups()
        StartWaitForm("Prirolio", "Loading...")
        Dim sStorage As String = "\Storages\" & GetInstanceSetting("PlanswiftStorage")
        Try
            'Set up Planswift Application
            Dim psApp As New PlanSwift9.PlanSwift
            'Set variable for Prirolio Path
            Dim PPath As String = psApp.Root.FullPath & sStorage & "\Templates"
            'Set variable for Prirolio Folder Name
            Dim PFolder As String = "Prirolio-" & curCompanyName
            Dim itm As PlanSwift9.IItem = psApp.GetItem(PPath & "\" & PFolder)
            If IsNothing(itm) Then
                itm = psApp.NewItem(PPath, "Folder", PFolder)
            End If
            'Set variables for pay item fields
            Dim ItemType As String = ""
            Dim PayItem As String = ""
            Dim TradeId As String = ""
            Dim UM As String = ""
            Dim Id As String = ""
            Dim Code As String = ""
            'Set up the quantity item point from worktask_group table
            'and sort the preopertly
            ItemType = "Pay Item"
            PayItem = "GroupDescription"
            TradeId = "TradeId"
            UM = "Um"
            Id = "Id"
            Code = "Code"
            ' Groups are walked in description order through the table's default view.
            dtWorkTaskGroup.DefaultView.Sort = "GroupDescription ASC"
            Dim p As String = psApp.Root.FullPath & sStorage & "\Templates\" & PFolder
            ' If this folder cannot be found, the first row stops the whole sync with a message.
            Dim i As PlanSwift9.Item = psApp.GetItem(p)
            For Each drv As DataRowView In dtWorkTaskGroup.DefaultView
                Dim r As DataRow = drv.Row
                Dim itmName As String = ""
                ' An error on any one group shows that group's name and ends the whole sync, so
                ' later groups are not processed.
                Try
                    If Not i Is Nothing Then

                        'Find items trade by checking drop down list
                        Dim TdeCode As String = ""
                        Dim TdeDesc As String = ""
                        Dim iPath As String = ""
                        Dim iTrade As String = ""
                        ' Rows.Find needs a primary key on dtTrades. A group whose TradeId matches
                        ' no trade is skipped without any message.
                        Dim dr As DataRow = dtTrades.Rows.Find(r.Item(TradeId))
                        If IsNothing(dr) Then
                        Else
                            'Construct the item name and path
                            TdeCode = Trim(dr.Item("TdeCode"))
                            ' The trade folder is named from the trade code followed by its
                            ' description. The code alone is stored on the folder as "Prirolio
                            ' Trade".
                            TdeDesc = Trim(TdeCode & " " & dr.Item("TdeDesc"))
                            itmName = r.Item(PayItem)
                            iPath = i.FullPath & "\" & TdeDesc

                            Dim iFolder As PlanSwift9.IItem = i.GetItem(iPath)
                            If IsNothing(iFolder) Then
                                'Create the folder
                                iFolder = i.NewItem("Folder", TdeDesc)
                                'Set trade property
                                iFolder.SetPropertyFormula("Prirolio Trade", TdeCode)
                            End If
                            ' The cleaned name is used both to look up the item and to create it,
                            ' so the lookup matches items made by earlier syncs.
                            itmName = RemoveSpecialCharactersPlanswift(itmName)

                            Dim itm1 As PlanSwift9.IItem = iFolder.GetItem(iFolder.FullPath & "\" & itmName)
                            Dim pi As String = r.Item(Id)
                            Dim pc As String = ""
                            Dim itemUm As String = r.Item(UM)
                            Dim rou As String = "[Takeoff]"
                            Dim umr As DataRow = dtUm.Rows.Find(itemUm)

                            ' When the unit has no PlanSwift type, the item is a Count item with
                            ' its quantity taken straight from the takeoff. A conversion formula
                            ' on the unit replaces the "[Takeoff]" quantity formula.
                            Dim strType As String = "Count"
                            If IsDBNull(umr.Item("UmPsType")) Then

                            Else
                                strType = CStr(umr.Item("UmPsType"))
                                rou = "[Takeoff]"
                                If IsDBNull(umr.Item("UmPsConversion")) Then
                                Else
                                    rou = CStr(umr.Item("UmPsConversion"))
                                End If

                            End If

                            ' Properties and the Qty formula are set only when the item is
                            ' created. Items that already exist keep their current values here.
                            If IsNothing(itm1) Then
                                itm1 = iFolder.NewItem(strType, itmName)
                                itm1.SetPropertyFormula("Prirolio Id", pi)
                                itm1.SetPropertyFormula("Dwg Note", pc)
                                itm1.SetPropertyFormula("Prirolio Notes", pc)
                                itm1.SetPropertyFormula("Prirolio Type", ItemType)
                                itm1.SetPropertyFormula("Prirolio UM", itemUm)
                                itm1.SetPropertyFormula("Prirolio Takeoff Rounding", 0)

                                Dim qty As PlanSwift9.PropertyObject = itm1.GetProperty("Qty")
                                If IsNothing(qty) Then
                                Else
                                    qty.Formula = rou
                                    qty.InputUnits = itemUm
                                End If

                            End If
                            modPlanswift.SyncPlanswiftPayItem(r, itm1, True)
                        End If
                    Else
                        StopWaitForm()
                        XtraMessageBox.Show("Could not locate Planswift Storage, sync failed.", "Planswift Sync")
                        Exit Sub
                    End If
                Catch ex As Exception
                    StopWaitForm()
                    XtraMessageBox.Show("Could not sync " & itmName & " with Planswift, make sure application is open and try again.", "Planswift Sync")

                    Exit Sub
                End Try
            Next
            StopWaitForm()
        Catch ex As Exception
            StopWaitForm()
            XtraMessageBox.Show("Could not sync with Planswift, make sure application is open and try again.", "Planswift Sync")

        End Try


    End Sub
    Private Sub btnSyncPlanswift_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncPlanswift.ItemClick
        SyncPlanswiftWorkTaskGroups()
    End Sub

    ''' <summary>
    ''' For a form shown with ShowDialog, setting DialogResult closes it and returns this value to
    ''' the caller.
    ''' </summary>
    Private Sub btnDialogOK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDialogOK.ItemClick
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub btnDialogCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDialogCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel

    End Sub

    ''' <summary>
    ''' Reloads every time the form regains focus, which picks up changes made in the child dialogs.
    ''' It also runs after the load routine has already filled the tables.
    ''' </summary>
    Private Sub frmWorkTaskGroup_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        FillWorkTaskGroups()

    End Sub

    ''' <summary>
    ''' Shows the groups with their tasks as the "worktasks" detail and applies the group grid's
    ''' stored layout, whose id the closing save writes back.
    ''' </summary>
    Private Sub frmWorkTaskGroup_Load(sender As Object, e As EventArgs)
        FillWorkTaskGroups()
        ' The tables must be filled before this point, because the relation below needs their Id
        ' and WorkTaskGroupId columns.
        dsWorkTaskGroup.Tables.Add(dtWorkTaskGroup)
        dsWorkTaskGroup.Tables.Add(dtWorkTaskGroupTasks)
        ' The final False creates no constraints, so task rows do not have to match a loaded
        ' group.
        dsWorkTaskGroup.Relations.Add("worktasks", dtWorkTaskGroup.Columns("Id"), dtWorkTaskGroupTasks.Columns("WorkTaskGroupId"), False)
        ' Binding the parent table lets the grid show the "worktasks" relation as each group's
        ' detail level.
        grcWorkTaskGroup.DataSource = dtWorkTaskGroup
        SystemGridLayout(dgvWorkTaskGroup, GridId)
    End Sub
End Class
