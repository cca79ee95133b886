' Shows the current user's clock-in state on the home and main forms, and opens the user's own
' timesheet window. CheckTimeClock reads only the first row of dtClockedIn, which must already be
' loaded. An empty table shows the clock-in tile and hides the clock-in panel. A row fills in the
' start time, project and cost account and swaps to the clock-out tile.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTreeList.Columns
Imports MySqlConnector

Module modHR


    Public dtPayHistStatus As New DataTable
    Public taPayHistStatus As New MySqlDataAdapter
    Public rilPayHistoryStatus As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit

    Public Sub CheckTimeClock()
        If dtClockedIn.Rows.Count = 0 Then
            UserHome.titClockout.Visible = False
            UserHome.titClockin.Visible = True
            mainForm.pgrClockInInfo.Visible = False

        Else
            Dim r = dtClockedIn.Rows(0)
            ' ResourceStartTime holds a time of day, so adding it to today's date gives the value
            ' shown; for example, 07:30 becomes today at 07:30.
            Dim timeIn = CType(r.Item("ResourceStartTime"), TimeSpan)
            Dim timeInDate As Date = Date.Today + timeIn
            Dim projInfo As String = (r.Item("Project") & " " & GetPrjDesc(r.Item("Project"), True))
            Dim accountInfo As String = (GetCostAccountCodeDesc(r.Item("CostAccount"), True))
            mainForm.btnClockInTime.EditValue = timeInDate
            mainForm.pgrClockInInfo.Visible = True
            UserHome.titClockin.Visible = False
            mainForm.txtClockInProject.Caption = projInfo
            mainForm.txtClockInAccount.Caption = accountInfo
            UserHome.titClockout.Visible = True
        End If
    End Sub
    Public Sub OpenMyTimeSheets()
        Dim MyTimeSheetsFormName As String
        MyTimeSheetsFormName = "My Timesheets"
        ' When CheckForForm reports a form with this title, no second timesheet form is created.
        If CheckForForm(MyTimeSheetsFormName) = True Then
            Exit Sub
        End If
        Dim frm As New frmTimeSheet

        frm.FormType = "User"
        frm.StatusId = "10"
        frm.btnApprove.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        frm.Text = MyTimeSheetsFormName
        frm.btnSubmit.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        OpenForm(frm, MyTimeSheetsFormName)


    End Sub
End Module
