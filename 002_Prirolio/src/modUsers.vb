Imports MySqlConnector
Imports System.Windows.Forms
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports CaltaBex


''' <summary>
''' Holds the signed-in user's state and preferences as module-wide fields, along with the routines
''' that fill and use them. SetupUserSettings finds the user's contact through drUser's ContactId
''' and sets the current user id and name. It then logs a login event and copies the preference
''' columns of drUser into the matching fields. SessionBegin adds one row to dt_Session and keeps it
''' in bidcrm.dr_Session, so that SessionEnd can later complete and save that same row. The
''' permission routines look up the pair (Tag, curUser) in dtCurUserPermissions, so that table must
''' be filled and curUser set before they run.
''' </summary>
Module modUsers
    Public drUserContact As DataRow
    Public dtForms As New DataTable
    Public taForms As New MySqlDataAdapter
    Private parUser_Id As New MySqlParameter
    Private parCompany_Id As New MySqlParameter

    Public dtKpiMa As New DataTable
    Public taKpiMa As New MySqlDataAdapter
    Public dtKpiUser As New DataTable
    Public taKpiUser As New MySqlDataAdapter
    Public dtCurUserPermissions As New DataTable
    Public taCurUserPermissions As New MySqlDataAdapter
    Public curUser As String
    Public curUserFullName As String
    Public curUserEmail As String
    Public emailApplication As Integer
    Public curCorId As Integer
    Public UserAdmin As Boolean = True
    Public UserProjectLayout As Integer = 0
    Public UserCostModelLayout As Integer = 0
    Public UserLoadProjectStatus As String = 0
    Public defProjectStatus As Integer = 0
    Public UserCostItemCostSource As Integer = 1
    Public UserPayItemCostSource As Integer = 1
    Public UserDashboard As Integer = 0
    Public UserTaskLayout As Integer = 0
    Public UserChangeOrderLayout As Integer = 0
    Public UserProposalUnitPrice As Integer = 1
    Public UserProposalHideTotals As Integer = 0
    Public UserProposalEmailStatement As String = ""
    Public UserQatCostModel As Integer = 0
    Public UserOverheadItem As Integer = 0
    Public UserRfqStatement As String = ""
    Public UserViewMode As Integer = 2
    Public curUserResource As Integer

    Public dtAlvariaExceptions As New DataTable
    Public taAlvariaExceptions As MySqlDataAdapter
    Private cmdAlvariaExceptions As MySqlCommand

    Public dt_Session As New DataTable
    Public ta_Session As New MySqlDataAdapter

    ''' <summary>
    ''' Shows the password dialog and, only when it returns OK, writes the dialog's new password to
    ''' User.UserPw for the row whose UserId equals userId. userId is passed to the dialog as its
    ''' email and compared with curUserEmail, so it is expected to be an email address.
    ''' </summary>
    Sub ChangeUserPassword(ByVal userId As String)
        Using dia As New diaPasswordConfirm
            dia.userEmail = userId
            dia.ShowDialog()

            If dia.DialogResult = Windows.Forms.DialogResult.OK Then
                Dim sqlStr As String
                sqlStr = "UPDATE User SET UserPw=@UserPw WHERE UserId=@UserId"
                Using cn As New MySqlConnection(csPrirolioSystem)
                    cn.Open()

                    Dim cmd As New MySqlCommand(sqlStr, cn)

                    Dim parUserPw = New MySqlParameter("@UserPw", MySqlDbType.VarChar, 100)
                    parUserPw.Value = dia.newPassword
                    cmd.Parameters.Add(parUserPw)

                    Dim parUserId = New MySqlParameter("@UserId", MySqlDbType.VarChar, 100)
                    parUserId.Value = userId
                    cmd.Parameters.Add(parUserId)

                    cmd.ExecuteNonQuery()

                    ' The locally saved password is replaced only when the changed account is the
                    ' one signed in; changing another user's password leaves this machine's
                    ' setting as it is.
                    If curUserEmail = userId Then
                        My.Settings.alvariaPassword = dia.newPassword
                        My.Settings.Save()
                    End If
                End Using
            Else
                Exit Sub
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Loads the session table through ta_Session and builds one new row describing this run:
    ''' machine name, user email, instance, startup figure, version, start time and status 1. It
    ''' saves that row and then reads its SessionId into sessionId. Any exception is caught and
    ''' ignored.
    ''' </summary>
    Sub SessionBegin()

        Try
            Dim sqlStr As String
            sqlStr = "SELECT * FROM session"
            Using cn As New MySqlConnection(csPrirolioSystem)
                cn.Open()
                Dim cmd As New MySqlCommand(sqlStr, cn)
                LoadDataTableCmdPar(dt_Session, ta_Session, cmd, False)

                ' Called before the new row is created, added and saved; sessionId is read from
                ' the row only after the save below.
                SetupAutoIncrement(ta_Session, "SessionId")

                bidcrm.dr_Session = dt_Session.NewRow
                bidcrm.dr_Session("SessionIp") = System.Environment.MachineName
                bidcrm.dr_Session("SessionUser") = curUserEmail
                bidcrm.dr_Session("SessionInstance") = curInstance
                ' The counter is divided by 10 with floating division, so a counter of 37 is
                ' stored as 3.7.
                bidcrm.dr_Session("SessionStartup") = alvariaCounter / 10
                ' Status 1 marks the session open; SessionEnd sets 0 on this same row.
                bidcrm.dr_Session("SessionStatus") = 1
                bidcrm.dr_Session("SessionVersion") = bidcrm.CurrentVersion
                bidcrm.dr_Session("SessionStart") = DateTimeMySqlFormat(Now)
                dt_Session.Rows.Add(bidcrm.dr_Session)
                UpdateSystemDatatable(dt_Session, ta_Session, "")
                ' Reached only if every earlier step succeeded, so an exception leaves sessionId
                ' unchanged.
                sessionId = bidcrm.dr_Session("SessionId")
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Completes the row kept by SessionBegin instead of inserting a new one. It sets the end time,
    ''' status 0 and the process's memory use, saves through the same adapter, then records a logout
    ''' event. It returns at once if no session row exists, and it ignores errors.
    ''' </summary>
    Sub SessionEnd()
        Try
            If bidcrm.dr_Session Is Nothing Then Exit Sub

            bidcrm.dr_Session("SessionEnd") = DateTimeMySqlFormat(Now)
            bidcrm.dr_Session("SessionStatus") = 0

            Dim currentProcess As Process = Process.GetCurrentProcess
            ' PrivateMemorySize64 is in bytes, and dividing twice by 1024 gives megabytes; for
            ' example, 209715200 bytes gives 200.
            Dim memoryMB As Double = currentProcess.PrivateMemorySize64 / 1024 / 1024
            bidcrm.dr_Session("SessionMemory") = memoryMB

            UpdateSystemDatatable(dt_Session, ta_Session, "")
            AddEventHistory("Logout", "User logged out.", "Application", bidcrm.CurrentVersion, Nothing, "", "", False)
        Catch ex As Exception
            ''Do nothing otherwise
        End Try

    End Sub

    Sub SetupExceptions()
        Dim sqlStr As String
        sqlStr = "SELECT * From seiexceptions"

        Using cn As New MySqlConnection(csPrirolioSystem)
            cn.Open()
            ' The command is kept in a module field and is used to load every row of seiexceptions
            ' into dtAlvariaExceptions through taAlvariaExceptions.
            cmdAlvariaExceptions = New MySqlCommand(sqlStr, cn)

            LoadDataTableCmdPar(dtAlvariaExceptions, taAlvariaExceptions, cmdAlvariaExceptions, False)
        End Using

    End Sub

    ''' <summary>
    ''' Reads drUser throughout and copies curUserEmail into CurUserName, so both must be set first.
    ''' If the user has no contact row, it stops the wait form, shows a message, logs out and
    ''' returns before any preference is loaded.
    ''' </summary>
    Sub SetupUserSettings()
        Using cn As New MySqlConnection(csPrirolio)
            cn.Open()
            Dim sqlStr As String
            sqlStr = "SELECT * FROM alvaria_grid WHERE alvaria_grid_Id=@GridId"
            Dim cmd As New MySqlCommand(sqlStr, cn)

            parGridId = New MySqlParameter("@GridId", MySqlDbType.Int32)
            parGridId.Value = 0
            cmd.Parameters.Add(parGridId)
            taGridLayout = New MySqlDataAdapter(cmd)

            Dim sqlCmdGl As New MySqlCommandBuilder(taGridLayout)
            ' FillSchema loads only columns and key information, no rows; the command builder
            ' created above lets taGridLayout save changes to alvaria_grid.
            taGridLayout.FillSchema(dtGridLayout, SchemaType.Source)

            DefALVARIAValues(dtGridLayout)
            With dtGridLayout
                .Columns("alvaria_grid_Global").DefaultValue = 0
                .Columns("alvaria_grid_Global_Default").DefaultValue = 0
                .Columns("alvaria_grid_Default").DefaultValue = 0
                .Columns("GlobalEdit").DefaultValue = 1
            End With
        End Using

        defMarkup = GetInstanceSetting("Default Markup")

        LoadAddBookData()
        ' Rows.Find needs a primary key on DT_AddCoCn and returns Nothing when no row matches the
        ' user's ContactId.
        drUserContact = DT_AddCoCn.Rows.Find(drUser("ContactId"))

        If IsNothing(drUserContact) Then
            bidcrm.StopWaitForm()
            XtraMessageBox.Show("No Contact info for user, please contact your administrator.")
            bidcrm.Logout()
            Exit Sub
        End If

        ' For example, a first name of Ann and a last name of Lee give "Ann Lee". curUser takes
        ' the contact's AddCoCnId, which the permission routines use as the second key part.
        curUserFullName = drUserContact("AddCnFn") & " " & drUserContact("AddCnLn")
        curUser = drUserContact("AddCoCnId")

        CurUserId = curUser
        CurUserName = curUserEmail

        AddEventHistory("Login", "User logged in.", "Application", bidcrm.CurrentVersion, Nothing, "", "", False)

        ' A user with no template gets the instance default, which is then written back to the
        ' profile.
        If IsDBNull(drUser("CostModelTemplate")) Then
            defTemplate = GetInstanceSetting("Defaualt Cost DB")
            drUser("CostModelTemplate") = defTemplate
            UpdateUserProfile()
        Else
            defTemplate = drUser("CostModelTemplate")
        End If

        If IsDBNull(drUser("UserDirectory")) Then
            SetUserDirectory(drUser)
        Else
            defDirectory = drUser("UserDirectory")
        End If

        If GetUserSetting("Admin") = "1" Then
            UserAdmin = True
        Else
            UserAdmin = False
        End If

        ' The user's own time-tracking setting is read only when the instance setting is "1"; any
        ' other value forces "0".
        TimeTrackingModule = GetInstanceSetting("Time Tracking")
        If TimeTrackingModule = "1" Then
            UserTimeTracking = GetUserSetting("Time Tracking")
        Else
            UserTimeTracking = "0"
        End If


        ' For this and each of the following checked columns, DBNull keeps the field's current
        ' value; on a first call that is the declared start value, such as 0 for UserProjectLayout
        ' or 1 for UserCostItemCostSource.
        If IsDBNull(drUser("LayoutPrirolioHome")) Then
        Else
            UserProjectLayout = drUser("LayoutPrirolioHome")
        End If

        If IsDBNull(drUser("LoadProjectStatus")) Then
        Else
            UserLoadProjectStatus = drUser("LoadProjectStatus")
        End If

        If IsDBNull(drUser("NewProjectStatus")) Then
        Else
            defProjectStatus = drUser("NewProjectStatus")
        End If

        If IsDBNull(drUser("PayItemIncrement")) Then
        Else
            UserPayItemIncrement = drUser("PayItemIncrement")
        End If

        If IsDBNull(drUser("DashboardId")) Then
        Else
            UserDashboard = drUser("DashboardId")
        End If

        If IsDBNull(drUser("LayoutTask")) Then
        Else
            UserTaskLayout = drUser("LayoutTask")
        End If

        If IsDBNull(drUser("CostItemCostSource")) Then
        Else
            UserCostItemCostSource = drUser("CostItemCostSource")
        End If

        If IsDBNull(drUser("PayItemCostSource")) Then
        Else
            UserPayItemCostSource = drUser("PayItemCostSource")
        End If

        ' Unlike the surrounding columns, these are assigned without a DBNull check, with
        ' ValidateText applied to the text value.
        UserProposalUnitPrice = drUser("ProposalUnitPrice")
        UserProposalHideTotals = drUser("ProposalHideTotals")
        UserProposalEmailStatement = ValidateText(drUser("ProposalEmailStatement"))

        userDefUM = ValidateText(drUser("CostModelUnit"))

        If IsDBNull(drUser("LayoutCostModel")) Then
        Else
            UserCostModelLayout = drUser("LayoutCostModel")
        End If

        ' A null sets UserViewMode back to 2 even if an earlier call set a different value.
        If IsDBNull(drUser("CostModelViewMode")) Then
            UserViewMode = 2
        Else
            UserViewMode = drUser("CostModelViewMode")
        End If


    End Sub

    ''' <summary>
    ''' Calls SetUserDirectory when defDirectory is empty, and otherwise only when drUser has a
    ''' stored UserDirectory. defDirectoryNavigable then drops the last character, so "C:\Data\"
    ''' becomes "C:\Data". defDirectory must be non-empty by then, because Strings.Left rejects a
    ''' negative length.
    ''' </summary>
    Private Sub SetupDirectory()
        Select Case defDirectory
            Case ""
                SetUserDirectory(drUser)
            Case Else
                If IsDBNull(drUser("UserDirectory")) Then
                Else
                    SetUserDirectory(drUser)
                End If
        End Select
        defDirectoryNavigable = Strings.Left(defDirectory, defDirectory.Length - 1)
    End Sub

    ''' <summary>
    ''' Each page's Tag and curUser form a two-part key into dtCurUserPermissions, which therefore
    ''' needs a two-column primary key in that order. Pages tagged 0 keep their visibility; any
    ''' other page is shown only when a matching permission row exists.
    ''' </summary>
    Sub ApplyPermissionsToRibbon(ByVal rib As RibbonControl)
        For Each pg As RibbonPage In rib.Pages
            Dim fName As String = pg.Tag
            Dim userRegKeys(1) As Object
            userRegKeys(0) = fName
            userRegKeys(1) = curUser

            If pg.Tag = 0 Then


            Else
                If IsNothing(dtCurUserPermissions.Rows.Find(userRegKeys)) Then
                    pg.Visible = False
                Else
                    pg.Visible = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Applies the same rule to a page's groups: a group tagged 0 is left alone, and any other
    ''' group is shown or hidden by whether the (tag, curUser) row exists.
    ''' </summary>
    Sub ApplyPermissionsToRibbonPage(ByVal rpg As RibbonPage)
        For Each pgp As RibbonPageGroup In rpg.Groups
            Dim fName As String = pgp.Tag
            Dim userRegKeys(1) As Object
            userRegKeys(0) = fName
            userRegKeys(1) = curUser

            If pgp.Tag = 0 Then
            Else
                If IsNothing(dtCurUserPermissions.Rows.Find(userRegKeys)) Then
                    pgp.Visible = False
                Else
                    pgp.Visible = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Columns with no Tag are skipped. A tagged column with no permission row is hidden and its
    ''' AllowShowHide is turned off. A column that does have a row is left untouched, so unlike the
    ''' ribbon routines this one never makes anything visible.
    ''' </summary>
    Sub ApplyPermissionsToView(ByVal dgv As GridView)
        For Each clmn As GridColumn In dgv.Columns
            Dim f As String = clmn.Tag
            Dim userRegKeyC(1) As Object
            userRegKeyC(0) = f
            userRegKeyC(1) = curUser
            If IsNothing(clmn.Tag) Then
            Else
                If IsNothing(dtCurUserPermissions.Rows.Find(userRegKeyC)) Then
                    clmn.OptionsColumn.AllowShowHide = False
                    clmn.Visible = False
                Else

                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Refills the permission table from its adapter; the Apply routines above read only this
    ''' table, so re-run them after a refresh to reflect changes.
    ''' </summary>
    Public Sub RefreshUserPermissions()
        FillDatatable(dtCurUserPermissions, taCurUserPermissions, False)
    End Sub
End Module
