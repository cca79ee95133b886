' Startup steps for a session: showing the splash screen, choosing the working instance for the
' signed-in user, loading the project and template project lists limited by that user's rights,
' and setting defaults for new project rows. PopulateInstances relies on parFillUser already
' existing and bound to the adapter that fills dtUserCompanies, since it only sets the parameter's
' value before refilling. Both project loaders use the same rule: admins and users whose
' UserProjectSecurity is 1 see every row, while anyone else sees only projects they created or are
' linked to as a contact.
Imports System.Data.OleDb
Imports MySqlConnector
Imports Microsoft.VisualBasic.Logging
Imports CaltaBex
Imports System.ComponentModel
Imports System.Data
Imports Newtonsoft.Json
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.DataAccess.Native
Imports DevExpress.XtraSplashScreen

Module modStartup
#Region "Login"

    Public UserLoggedIn As Boolean = False
    Public UpgradeInstance As Boolean = False
    Public dtUserCompanies As New DataTable
    Public taUserCompanies As New MySqlDataAdapter
    Public parFillUser As MySqlParameter
    Public tabPrjUser As frmPrjUser

    Public Sub PrirolioSplashScreen(SplashScreenMessage As String)
        Dim logoImage As System.Drawing.Image = ResizeImage(My.Resources.Prirolio_Logo_2025, New Size(75, 75), True)

        Dim imageOpt As New ImageOptions()
        imageOpt.Image = logoImage

        Dim splashOptions As New FluentSplashScreenOptions()
        splashOptions.Title = ""
        splashOptions.Subtitle = "Project data reimagined"
        ' The caller's message appears in the right footer, so each call can show the current
        ' startup stage.
        splashOptions.RightFooter = SplashScreenMessage
        splashOptions.LeftFooter = "Example Software Works, LLC." & Environment.NewLine & "Copyright © 2012-2025 All Rights reserved."
        splashOptions.LoadingIndicatorType = FluentLoadingIndicatorType.LineScaling

        splashOptions.LogoImageOptions.Image = imageOpt.Image
        SplashScreenManager.ShowFluentSplashScreen(splashOptions)
    End Sub

    Public Sub PopulateInstances()
        ' parFillUser is not created here, so calling this before it is set up fails; its value
        ' limits the company list to the current user's email.
        parFillUser.Value = curUserEmail
        dtUserCompanies.Clear()
        FillSystemDatatable(dtUserCompanies, taUserCompanies, False)
        ' With exactly one instance, that instance is chosen and saved to settings without asking.
        If dtUserCompanies.Rows.Count = 1 Then
            curInstance = dtUserCompanies.Rows(0)("InstanceId")
            My.Settings.LoginInstance = curInstance
            My.Settings.Save()
            Exit Sub
        Else
            ' With zero or several instances, the saved choice is used; only when none is saved is
            ' the wait form stopped and the picker dialog shown.
            If My.Settings.LoginInstance = "" Then
                StopWaitForm()
                Dim tabInstance As New diaInstance
                tabInstance.ShowDialog()
            Else
                curInstance = My.Settings.LoginInstance
            End If
        End If
    End Sub


    Public Sub LoadProjects()
        Using cn As New MySqlConnection(csPrirolio)
            cn.Open()
            If UserAdmin Then
                sqlPrjFill = "SELECT * FROM prjma WHERE  PrjStPhId LIKE @Status AND IFNULL(PrjStateId,'') LIKE @State"
            Else
                If UserProjectSecurity = 1 Then
                    sqlPrjFill = "SELECT * FROM prjma WHERE PrjStPhId LIKE @Status AND IFNULL(PrjStateId,'') LIKE @State"
                Else
                    ' For other users, only projects they created or whose prjcn rows link their
                    ' contact id are returned.
                    sqlPrjFill = "SELECT * FROM prjma WHERE  PrjStPhId LIKE @Status AND IFNULL(PrjStateId,'') LIKE @State AND (AlvariaCrBy = " & drUser("ContactId") & " OR PrjMaId IN (SELECT PrjMaId FROM prjcn WHERE AddCoCnId=" & drUser("ContactId") & "))"
                End If
            End If
            Dim cmd As New MySqlCommand(sqlPrjFill, cn)
            ' Only the State parameter gets a value here; Status is left for later code that sets
            ' it before refilling.
            parPrjFillStatus = New MySqlParameter("@Status", MySqlDbType.VarChar)
            parPrjFillState = New MySqlParameter("@State", MySqlDbType.VarChar)
            ' "%" matches any text, and the IFNULL in the query turns a NULL state into an empty
            ' string, so projects without a state still match.
            parPrjFillState.Value = "%"
            cmd.Parameters.Add(parPrjFillStatus)
            cmd.Parameters.Add(parPrjFillState)
            LoadDataTableCmdPar(dtProjects, taProjects, cmd, False)
            SetupAutoIncrement(taProjects, "PrjMaId")
        End Using
        ' The project mask is read from instance settings on every load.
        projectMask = GetInstanceSetting("Project Mask")
    End Sub

    Public Sub ProjectDefaultValues(ByRef dt As DataTable)
        SetDecimalDefaultValues(dt)
        With dt
            ' Now is read when this method runs, so the default bid date is that day at 16:00
            ' until the method is called again, even if rows are added after midnight.
            .Columns("PrjMaBidDate").DefaultValue = New DateTime(Now.Year, Now.Month, Now.Day, 16, 0, 0, 0)
            .Columns("PrjMaPreBidMan").DefaultValue = False
            Dim valUserDefault = GetUserSetting("Default Project Type")
            ' An empty user setting leaves the column's existing default in place; only a
            ' non-empty value replaces it.
            If GetUserSetting("Default Project Type") = "" Then
            Else
                .Columns("PrjTyId").DefaultValue = valUserDefault
            End If
            If GetUserSetting("Default State") = "" Then
            Else
                .Columns("PrjMaLocState").DefaultValue = GetUserSetting("Default State")
            End If
        End With
    End Sub

    Public Sub LoadTemplateProjects()
        ' A table with no columns has never been loaded, so the first call builds the query and
        ' schema, and later calls only refill through the saved adapter.
        If dtTemplateProjects.Columns.Count = 0 Then
            Using cn As New MySqlConnection(csPrirolio)
                cn.Open()
                Dim sqlWhere As String
                If UserAdmin Then
                    ' Only projects with PrjTyId 0 are loaded into the template list.
                    sqlWhere = "SELECT * FROM prjma WHERE (PrjTyId =0) "
                Else
                    If UserProjectSecurity = 1 Then
                        sqlWhere = "SELECT * FROM prjma WHERE (PrjTyId =0) "
                    Else
                        sqlWhere = "SELECT * FROM prjma WHERE (PrjTyId =0)  AND (AlvariaCrBy = " & drUser("ContactId") & " OR PrjMaId IN (SELECT PrjMaId FROM prjcn WHERE AddCoCnId=" & drUser("ContactId") & "))"
                    End If
                End If
                Dim cmd As New MySqlCommand(sqlWhere, cn)
                LoadDataTable(dtTemplateProjects, taTemplateProjects, sqlWhere, True)
                With dtTemplateProjects
                    .Columns("PrjMaPreBidMan").DefaultValue = 0
                    SetDecimalDefaultValues(dtTemplateProjects)
                End With
            End Using
        Else
            FillDatatable(dtTemplateProjects, taTemplateProjects, False)
        End If
    End Sub
#End Region

End Module
