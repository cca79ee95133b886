' Builds a user's home screen. It shows the user's projects as tiles grouped by status and lists
' the user's tasks that are not in status 1. It also offers a right-click menu on each project
' tile, and shows time-tracking tiles only when they are enabled. Clicking a project tile reloads
' the task list for that project, and the "Show All" button or reactivating the form returns it to
' all projects. The right-click handler stores and focuses the tile's row before showing the
' popup, so the menu handlers read the project from the focused row. SetupTileMenu must run before
' any right-click, because it creates the shared popup.
Imports CaltaBex

Public Class frmUserHome
    ''' <summary>
    ''' Row handle of the tile last right-clicked. Integer.MinValue makes every menu handler return
    ''' until a right-click on a tile sets it, and it keeps that value afterwards.
    ''' </summary>
    Dim _menuRowHandle As Integer = Integer.MinValue
    Dim popup As DevExpress.XtraBars.PopupMenu
    ''' <summary>
    ''' Lets the first Activated event pass without reloading, since Load has just filled the same
    ''' data.
    ''' </summary>
    Dim formLoaded As Boolean = False
    Private Sub frmHome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UserHome = Me
        LoadMyProjects()
        grcMyProjects.DataSource = dtMyProjects
        ' Groups tiles by Status using a custom sort, so group order comes from
        ' tlvMyProjects_CustomColumnSort comparing Sequence rather than the status text.
        With tlvMyProjects.Columns("Status")
            .GroupIndex = 0
            .SortMode = DevExpress.XtraGrid.ColumnSortMode.Custom
            .SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        End With
        SetupTileMenu()

        tgpReports.Visible = True

        Using conn As New MySqlConnector.MySqlConnection(csPrirolio)
            conn.Open()

            ' PrjMaId LIKE '%' matches any non-null project id, so rows whose PrjMaId is NULL are
            ' left out. IssMaStId<>1 excludes tasks in status 1.
            Dim cmd As New MySqlConnector.MySqlCommand("SELECT * FROM issma WHERE IssMaRes=@pUserId AND IssMaStId<>1 AND PrjMaId LIKE  @pProject", conn)
            cmd.Parameters.AddWithValue("@pUserId", CurUserId)
            cmd.Parameters.AddWithValue("@pProject", "%")
            devart_mysql.LoadDataTableCmd(taMyTasks, cmd, dtMyTasks, True)
        End Using
        grcPrjTasks.DataSource = dtMyTasks

        tileReports.AppearanceItem.Normal.BackColor = Color.FromArgb(63, 76, 124)
        tileReports.AppearanceItem.Normal.BorderColor = Color.White

        SetupTimeTracking()

        ' Attaches the status lookup to colIssMaStId, so task rows show through rilPrjIssMaStatus
        ' instead of as bare ids.
        SetupEntity(EntityTypes.IssMaStatus, dtTasksStatus, taTasksStatus, rilPrjIssMaStatus, "")
        colIssMaStId.ColumnEdit = rilPrjIssMaStatus
    End Sub

    Private Sub ShowAllTasks_Click(sender As Object, e As EventArgs)
        LoadMyTasks("%")
    End Sub

    Private Sub itmNewProject_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles itmNewProject.ItemClick
        ' If newProjectId is still 0 after AddProject, no project was created. Both branches stop
        ' the wait form; only a non-zero id offers to open the project and reloads the list.
        Dim newProjectId As Integer = 0
        AddProject(newProjectId)
        If newProjectId = 0 Then
            bidcrm.StopWaitForm()
        Else
            bidcrm.StopWaitForm()
            If DevExpress.XtraEditors.XtraMessageBox.Show("Do you want to open the new Project?", "New Project", MessageBoxButtons.YesNo) = DialogResult.Yes Then OpenCostModel(newProjectId, 0, 0)
            LoadMyProjects()
        End If
    End Sub


    Private Sub TileItem1_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles titContacts.ItemClick
        OpenContacts()
    End Sub
    Private Sub titAddressBook_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles titAddressBook.ItemClick
        OpenAddressBook()
    End Sub


    Private Sub titNewInvoice_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles titNewInvoice.ItemClick
        Dim myProject As Integer = CInt(tlvMyProjects.GetFocusedRowCellValue("PrjMaId"))
        NewInvoice(myProject)
    End Sub
    Private Sub titInvoices_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles titInvoices.ItemClick
        OpenInvoices()
    End Sub


    Private Sub TileItem1_ItemClick_1(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem1.ItemClick

        ' Builds the "Home" custom reports on the main form's ribbon before switching to the
        ' reports page.
        SetupCustomReports(mainForm.RibbonControl1, "Home")

        nfmHome.SelectedPage = npgReports

    End Sub

    Private Sub SetupTimeTracking()
        ' Only the exact string "1" enables time tracking; any other value hides the time-tracking
        ' group.
        If UserTimeTracking = "1" Then
            Using conn As New MySqlConnector.MySqlConnection(csPrirolio)
                conn.Open()
                ' An open clock entry is a row with a start time but no end time for curUser.
                Dim strClockedIn As String = "SELECT * FROM resourceactual WHERE ResourceStartTime IS NOT NULL AND ResourceEndTime IS NULL AND Resource=@pResource"
                Dim cmd As New MySqlConnector.MySqlCommand(strClockedIn, conn)
                cmd.Parameters.AddWithValue("@pResource", curUser)
                LoadDataTableCmdPar(Accounting.dtClockedIn, Accounting.taClockedIn, cmd, True)
            End Using
            tgpTimeTracking.Visible = True
            ' Runs after the clocked-in rows are loaded, so CheckTimeClock sees the current state.
            CheckTimeClock()
        Else
            tgpTimeTracking.Visible = False
        End If
    End Sub

    Private Sub tlvMyProjects_DoubleClick(sender As Object, e As EventArgs) Handles tlvMyProjects.DoubleClick
        Dim view As DevExpress.XtraGrid.Views.Tile.TileView = DirectCast(sender, DevExpress.XtraGrid.Views.Tile.TileView)
        ' Hit-tests the current mouse position in grid coordinates; a double-click outside a tile
        ' does nothing.
        Dim hitInfo As DevExpress.XtraGrid.Views.Tile.ViewInfo.TileViewHitInfo = view.CalcHitInfo(view.GridControl.PointToClient(Control.MousePosition))
        If hitInfo.InItem Then
            Dim rowHandle As Integer = view.FocusedRowHandle
            ' Negative handles, such as status group rows, are skipped.
            If rowHandle >= 0 Then
                Dim id As Integer = Convert.ToInt32(view.GetRowCellValue(rowHandle, "PrjMaId"))
                Dim myProject As Integer = CInt(tlvMyProjects.GetFocusedRowCellValue("PrjMaId"))

                OpenCostModel(myProject, 0, 0)
            End If
        End If
    End Sub

    Private Sub tlvMyProjects_CustomColumnSort(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnSortEventArgs) Handles tlvMyProjects.CustomColumnSort
        If e.Column.FieldName = "Status" Then

            Dim view As DevExpress.XtraGrid.Views.Tile.TileView = DirectCast(sender, DevExpress.XtraGrid.Views.Tile.TileView)
            ' Compares the Sequence values of the underlying list rows. For example, Sequence 1
            ' against 3 gives a negative result, so the Sequence 1 group sorts first.
            Dim value1 As Object = view.GetListSourceRowCellValue(e.ListSourceRowIndex1, "Sequence")
            Dim value2 As Object = view.GetListSourceRowCellValue(e.ListSourceRowIndex2, "Sequence")
            e.Result = Comparer.Default.Compare(value1, value2)
            ' Handled tells the grid to use this result; other columns keep their default sort.
            e.Handled = True
        End If
    End Sub

    Private Sub titMyProjects_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles titMyProjects.ItemClick
        nfmHome.SelectedPage = npgHome
    End Sub

    Private Sub titClockin_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles titClockin.ItemClick

        ' Clocks in against the focused project tile, then refreshes the clock tiles.
        Dim myProject As Integer = CInt(tlvMyProjects.GetFocusedRowCellValue("PrjMaId"))
        Accounting.ClockIn(myProject, 0)
        CheckTimeClock()
    End Sub

    Private Sub titClockout_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles titClockout.ItemClick
        Accounting.ClockOut()
        CheckTimeClock()
    End Sub

    Private Sub titMyTimesheets_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles titMyTimesheets.ItemClick
        OpenMyTimeSheets()
    End Sub

    ''' <summary>
    ''' Creates the three menu items and one popup that every right-click reuses; the handlers
    ''' depend on _menuRowHandle being set by tlvMyProjects_MouseUp.
    ''' </summary>
    Private Sub SetupTileMenu()
        Dim miCostModel As New DevExpress.XtraBars.BarButtonItem(BarManager1, "Cost Model")
        Dim miTasks As New DevExpress.XtraBars.BarButtonItem(BarManager1, "Tasks")
        Dim miProjectManagement As New DevExpress.XtraBars.BarButtonItem(BarManager1, "Project Management")


        AddHandler miCostModel.ItemClick, AddressOf MiCostModel_ItemClick
        AddHandler miTasks.ItemClick, AddressOf MiTasks_ItemClick
        AddHandler miProjectManagement.ItemClick, AddressOf MiProjectManagement_ItemClick

        popup = New DevExpress.XtraBars.PopupMenu(BarManager1)
        popup.AddItem(miCostModel)
        popup.AddItem(miTasks)
        popup.AddItem(miProjectManagement)
    End Sub

    Private Sub MiCostModel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If _menuRowHandle < 0 Then Return
        Dim row As Object = tlvMyProjects.GetRow(_menuRowHandle)

        ' MouseUp focused the right-clicked row before showing the popup, so the focused PrjMaId
        ' belongs to that tile.
        Dim myProject As Integer = CInt(tlvMyProjects.GetFocusedRowCellValue("PrjMaId"))

        OpenCostModel(myProject, 0, 0)
    End Sub


    Private Sub MiTasks_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If _menuRowHandle < 0 Then Return
        Dim row As Object = tlvMyProjects.GetRow(_menuRowHandle)

        Dim myProject As Integer = CInt(tlvMyProjects.GetFocusedRowCellValue("PrjMaId"))

        OpenProjectTasks(myProject, 0, 0)
    End Sub
    Private Sub MiProjectManagement_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If _menuRowHandle < 0 Then Return
        Dim row As Object = tlvMyProjects.GetRow(_menuRowHandle)

        Dim myProject As Integer = CInt(tlvMyProjects.GetFocusedRowCellValue("PrjMaId"))

        OpenProject(myProject, 0, 0)
    End Sub

    Private Sub grcMyProjects_Click(sender As Object, e As EventArgs) Handles grcMyProjects.Click

    End Sub

    ''' <summary>
    ''' Only a right-click on a tile opens the menu. The row is stored and focused, and the click
    ''' point is converted from grid to screen coordinates.
    ''' </summary>
    Private Sub tlvMyProjects_MouseUp(sender As Object, e As MouseEventArgs) Handles tlvMyProjects.MouseUp
        If e.Button <> MouseButtons.Right Then Return
        Dim hitInfo = tlvMyProjects.CalcHitInfo(e.Location)
        If Not hitInfo.InItem Then Return
        _menuRowHandle = hitInfo.RowHandle
        tlvMyProjects.FocusedRowHandle = _menuRowHandle
        popup.ShowPopup(grcMyProjects.PointToScreen(e.Location))
    End Sub

    Private Sub frmUserHome_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Later activations reload both projects and all tasks, so changes made in other forms
        ' appear on return.
        If Not formLoaded Then
            formLoaded = True
        Else
            If formLoaded Then
                LoadMyProjects()
                LoadMyTasks("%")
            End If

        End If

    End Sub

    Private Sub tlvMyProjects_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles tlvMyProjects.ItemClick
        ' Passes the clicked project's id as the LIKE pattern to LoadMyTasks, whereas "%" shows
        ' tasks from every project.
        LoadMyTasks(tlvMyProjects.GetFocusedRowCellValue("PrjMaId").ToString)
    End Sub

    Private Sub npgTasks_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles npgTasks.CustomButtonClick
        ' Buttons are matched by caption; only "Show All" has an action.
        Dim btnName = e.Button.Properties.Caption
        Select Case btnName
            Case "Show All"
                LoadMyTasks("%")
        End Select
    End Sub
End Class
