' Task helpers: copying tasks from one project to another through a stored procedure, getting a
' new task id, and building a task summary report that is either previewed or emailed.
' CreateTaskNotification reads one row from the task summary view, binds the report to it, and
' builds the subject and header from the row's status. It then either opens the report preview and
' stops, or exports the report to a mail message and sends it through the shared EmailClient.
Imports System.Data.OleDb
Imports MySqlConnector
Imports CaltaBex
Imports DevExpress.XtraNavBar
Imports System.Drawing
Imports DevExpress.XtraEditors
Imports System.Text.Json
Imports System.Windows.Forms
Imports MimeKit
Imports DevExpress.XtraRichEdit
Imports DevExpress.Data.Browsing
Imports MailKit
Imports MailKit.Net.Smtp
Imports System.Net.Mail
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Threading.Tasks
Module modTasks
    Public dtMyTasks As New DataTable("MyTasks")
    Public taMyTasks As MySqlDataAdapter

#Region "ProjectX"
    Public Sub ImportTasks(FromProject As Integer, ToProject As Integer)
        Dim sqlImport As String =
           "CALL Prirolio_ImportProjectTasks(@p_source, @p_target, @curUser);"

        Using cn As New MySqlConnection(csPrirolio)
            cn.Open()
            ' The whole copy runs as one server-side procedure call, with the current user passed
            ' along with the source and target project ids.
            Dim cmd As New MySqlCommand(sqlImport, cn)
            cmd.Parameters.AddWithValue("@p_source", FromProject)
            cmd.Parameters.AddWithValue("@p_target", ToProject)
            cmd.Parameters.AddWithValue("@curUser", curUser)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function GetNewTaskId(dt As DataTable, ta As MySqlDataAdapter)
        Dim tblName As String = dt.TableName
        Dim fldName As String = "IssMaId"
        ' The DataTable's TableName is used as the database table name, so the table must be named
        ' after the one holding IssMaId; the adapter argument is not used.
        Return GetMaxValue(tblName, fldName, 10000)
    End Function

    Public Sub CreateTaskNotification(TaskId As Integer, NotificationType As String, Optional Preview As Boolean = False)
        Dim sqlTaskSummary = "SELECT * FROM vwtasksummary WHERE IssMaId=" & TaskId
        Dim dtTaskSummary As New DataTable
        Dim drSummary As DataRow

        Dim curTaskDetails As String
        Dim curSubmitter As String
        Dim curSubmitterEmail As String
        Dim curSubmitterFullName As String

        ' The summary is read over the admin connection rather than the regular one.
        Using cn As New MySqlConnection(csPrirolioMySqlAdmin)
            cn.Open()
            Dim cmd As New MySqlCommand(sqlTaskSummary, cn)
            Dim da As New MySqlDataAdapter(cmd)
            da.Fill(dtTaskSummary)
        End Using

        ' If the view has no row for TaskId, this throws before any report is built.
        drSummary = dtTaskSummary.Rows(0)
        curTaskDetails = drSummary("IssMaDe")
        ' The IssueStatus text is what later appears after "Status:" in the subject and header.
        curSubmitter = drSummary("IssueStatus")

        curSubmitterEmail = curUserEmail
        curSubmitterFullName = curUserFullName

        Dim rptTaskSummary = New rptTaskEmailSummary
        rptTaskSummary.DataSource = dtTaskSummary

        Dim SubjectText As String = "Prirolio Task Update - Status: " & curSubmitter
        Dim IntroText As String = ""
        ' Status ids 0 and 1 drop the word "Update"; for example, id 0 with status "Open" gives
        ' "Prirolio Task - Status: Open", and any other id keeps the "Task Update" wording.
        Select Case drSummary("IssMaStId")
            Case 0
                SubjectText = "Prirolio Task - Status: " & curSubmitter
            Case 1
                SubjectText = "Prirolio Task - Status: " & curSubmitter
        End Select
        Select Case NotificationType
            ' For the exact type "PriroLio Ticket", the detail band and response group are hidden,
            ' so the report shows less.
            Case "PriroLio Ticket"
                rptTaskSummary.Detail.Visible = False
                rptTaskSummary.grpResponse.Visible = False
        End Select
        rptTaskSummary.lblHeader.Text = SubjectText

        ' A preview returns before any mail is built, so nothing is sent.
        If Preview Then
            rptTaskSummary.ShowRibbonPreview()
            Exit Sub
        End If

        Dim Mail = rptTaskSummary.ExportToMail("tasks@notify.example", curSubmitterEmail, curSubmitterFullName)
        ' The notify address is added as a recipient, and the subject set here overwrites whatever
        ' the export filled in.
        Mail.To.Add("tasks@notify.example")
        Mail.Subject = SubjectText
        ' The cast assumes ExportToMail returned a MimeKit message; otherwise it throws before the
        ' send is attempted.
        Dim Msg = CType(Mail, MimeKit.MimeMessage)

        Try
            ' EmailClient is connected and authenticated by SmtpSetup, once per session.
            If Not EmailClient.IsConnected Then SmtpSetup()
            With EmailClient
                .Send(Msg)
            End With
        Catch ex As Exception
            ' Connection and send failures are only shown, with the full exception text, and are
            ' not passed on to the caller.
            XtraMessageBox.Show("Could not Send Task Summary: " & ex.ToString, "Send Task Summary")
        End Try
    End Sub

#End Region
End Module
