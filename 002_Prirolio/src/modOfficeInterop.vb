Imports MySqlConnector
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices
Imports CaltaBex

''' <summary>
''' Shared module state: callers fill dtEmailTo and dtEmailAttList, then a send routine reads them
''' and clears them once a draft or mail link has been opened.
''' </summary>
Module modOfficeInterop
    Public SmtpHost As String
    Public SmtpPort As Integer
    Public SmtpUserName As String
    Public SmtpUserPassword As String
    Public dtEmailRecipients As New DataTable
    ''' <summary>
    ''' Rows must have fileName and filePath columns. Attachment code reads both by name.
    ''' </summary>
    Public dtEmailAttList As New DataTable

    ''' <summary>
    ''' Rows must have Email and Name columns. AddEmailAddresses writes both, and the send routines
    ''' read Email.
    ''' </summary>
    Public dtEmailTo As New DataTable
    Public dtEmailCc As New DataTable

    Public dtBidApptDistribution As New DataTable
    Public taBidApptDistribution As New MySqlDataAdapter
    Public dtAddDistribution As New DataTable
    Public taAddDistribution As New MySqlDataAdapter

    ''' <summary>
    ''' Set to today at 16:00 when the module is first used. It is never updated, so a session that
    ''' runs past midnight keeps the earlier date.
    ''' </summary>
    Public defDateTime As DateTime = New DateTime(Now.Year, Now.Month, Now.Day, 16, 0, 0)

    Public Sub AddEmailAddresses(ByVal contactId As Integer)
        ' Find needs a primary key on dtAddCoCnInfo. An unknown contactId returns Nothing, and the
        ' next line then throws.
        Dim drCnInfo = dtAddCoCnInfo.Rows.Find(contactId)
        Dim contactName As String = drCnInfo!addCnFnLn
        Dim emailRecipient As String = ""

        ' Only DBNull blocks the add. The wait form is stopped before the message box appears.
        If IsDBNull(drCnInfo!AddCnEm) Then
            StopWaitForm()
            XtraMessageBox.Show(contactName & " does not have a valid email address, please select a recipient on the Email Dialog", "Send Proposal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            emailRecipient = drCnInfo!AddCnEm

            Dim drRecipient As DataRow = dtEmailTo.NewRow
            drRecipient!Name = contactName
            drRecipient!Email = emailRecipient
            dtEmailTo.Rows.Add(drRecipient)
        End If
    End Sub

    Public Sub SendOutlookEmail(ByVal emailSubject As String, Optional ByVal emailBody As String = "")
        ' Only the exact value "1" selects the new Outlook path. Any other value, including empty,
        ' uses classic COM automation.
        Dim useNewOutlook As String = GetUserSetting("New Outlook")

        Select Case useNewOutlook
            Case "1"
                Dim result = XtraMessageBox.Show("New Outlook detected!" & vbCrLf & vbCrLf &
                    "For best compatibility with new Outlook, we recommend using Microsoft Graph authentication." & vbCrLf & vbCrLf &
                    "Click 'Yes' to authenticate and send via Microsoft Graph (recommended)" & vbCrLf &
                    "Click 'No' to use mailto protocol (limited attachment support)" & vbCrLf &
                    "Click 'Cancel' to abort",
                    "Send Email",
                    MessageBoxButtons.YesNoCancel,
                    MessageBoxIcon.Information)

                ' Cancel, or closing the dialog, reaches the empty Else and leaves the recipient
                ' and attachment tables untouched.
                If result = DialogResult.Yes Then
                    ' Use Microsoft Graph API for New Outlook with attachments
                    Try
                        Dim userEmail As String = curUserEmail
                        If String.IsNullOrEmpty(userEmail) Then
                            XtraMessageBox.Show("Email address is required for authentication.", "Cancelled", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If

                        Dim success = SendEmailViaMicrosoftGraph(userEmail, emailSubject, emailBody.ToString(), True)
                        ' Waits for the Graph task while the message loop runs: its awaits go on on this
                        ' thread, so a plain Wait would never return. Result below is then available.
                        Do Until success.IsCompleted : Application.DoEvents() : Threading.Thread.Sleep(20) : Loop

                        If Not success.Result Then
                            ' Graph failed, offer mailto as fallback WITHOUT attachments
                            Dim fallbackResult = XtraMessageBox.Show("Microsoft Graph authentication failed. Would you like to try mailto protocol instead?" & vbCrLf &
                                "(Note: Attachments will need to be added manually)",
                                "Fallback Option",
                                MessageBoxButtons.YesNo,
                                MessageBoxIcon.Warning)
                            If fallbackResult = DialogResult.Yes Then
                                ' If attachments are queued, this still tries COM automation first
                                ' and only opens a mail link when that fails.
                                SendOutlookEmailViaMailto(emailSubject, emailBody.ToString())
                            End If
                        End If
                    Catch ex As Exception
                        XtraMessageBox.Show("Error sending email: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                ElseIf result = DialogResult.No Then
                    ' Use mailto protocol for New Outlook - attachments will need to be added manually
                    Try
                        SendOutlookEmailViaMailto(emailSubject, emailBody.ToString())
                    Catch ex As Exception
                        XtraMessageBox.Show("Error opening email client: " & ex.Message & vbCrLf & vbCrLf &
                            "Please ensure Outlook or a default email client is configured.",
                            "Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
                    End Try
                Else
                    ' User cancelled
                End If
            Case Else
                ' Classic Outlook: Use COM automation
                Dim app As Object = Nothing
                Dim msg As Object = Nothing

                Try
                    ' Bind to the *currently running or launched* Outlook instance
                    app = CreateObject("Outlook.Application")
                    msg = app.CreateItem(0) ' 0 = olMailItem

                    ' Set properties
                    Dim emailBodyOrg As String = CStr(msg.HTMLBody)
                    msg.Subject = emailSubject
                    msg.HTMLBody = emailBody

                    ' Build semicolon-delimited string of recipient addresses
                    Dim emailToSendTo As String = ""
                    Dim sb As New System.Text.StringBuilder()
                    For Each r As Object In dtEmailTo.Rows
                        emailToSendTo = sb.Append(r!Email & ";").ToString()
                    Next

                    ' Set 'to'
                    msg.To = emailToSendTo

                    ' Add attachments from dtEmailAttList
                    For Each r As Object In dtEmailAttList.Rows
                        Dim fileName As String = r!fileName
                        Dim filePath As String = r!filePath
                        ' Plain concatenation, so filePath must end with a separator, e.g.
                        ' "C:\Docs\" & "bid.pdf". A missing file throws into the Catch below, and
                        ' the draft is then never displayed.
                        msg.Attachments.Add(filePath & fileName)
                    Next

                    ' Accounts
                    For Each account As Object In app.Session.Accounts
                        ' COM property access (dynamic, late-bound)
                        If account.AccountType = 3 Then
                            ' When several accounts match, the last one in the collection becomes
                            ' the sending account.
                            msg.SendUsingAccount = account
                        End If
                    Next

                    ' Display the mail (use Send() if you want to send automatically)
                    msg.Display()

                    ' Clear data tables used to store the email to's & attachments 
                    ClearEmailDatatables()

                Catch ex As Exception
                    ' Tables are cleared only after Display succeeds. After an error they keep
                    ' their rows, so a retry reuses them.
                    XtraMessageBox.Show("Error creating email with Outlook: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    ' Release COM objects
                    If msg IsNot Nothing AndAlso Marshal.IsComObject(msg) Then
                        Marshal.ReleaseComObject(msg)
                    End If
                    If app IsNot Nothing AndAlso Marshal.IsComObject(app) Then
                        Marshal.ReleaseComObject(app)
                    End If
                End Try
        End Select

    End Sub

    ''' <summary>
    ''' True when olk.exe exists in either per-user path or in any Microsoft.OutlookForWindows_*
    ''' package folder.
    ''' </summary>
    Private Function IsNewOutlookInstalled() As Boolean
        Dim possiblePaths() As String = {
            Environment.ExpandEnvironmentVariables("%LocalAppData%\Microsoft\WindowsApps\olk.exe"),
            Environment.ExpandEnvironmentVariables("%LocalAppData%\Microsoft\Outlook\olk.exe")
        }

        For Each olkPath In possiblePaths
            If System.IO.File.Exists(olkPath) Then
                Return True
            End If
        Next

        ' Also check the WindowsApps package folders for olk.exe
        Try
            ' Listing this folder can throw, for example on access denied. Any error counts as not
            ' installed.
            Dim officeVersion = Environment.ExpandEnvironmentVariables("%ProgramFiles%\WindowsApps")
            If System.IO.Directory.Exists(officeVersion) Then
                Dim dirs = System.IO.Directory.GetDirectories(officeVersion, "Microsoft.OutlookForWindows_*")
                For Each dir As String In dirs
                    Dim olkExe = System.IO.Path.Combine(dir, "olk.exe")
                    If System.IO.File.Exists(olkExe) Then
                        Return True
                    End If
                Next
            End If
        Catch
            ' Ignore errors when checking for new Outlook installation path
        End Try

        Return False
    End Function

    Private Sub SendOutlookEmailViaMailto(ByVal emailSubject As String, ByVal emailBody As String)
        ' Try to create email with attachments using COM automation
        ' If that fails or no attachments, fall back to mailto protocol
        If dtEmailAttList.Rows.Count > 0 Then
            ' Try to send with attachments using COM automation
            Try
                ' On success the tables are cleared and the mail link is skipped. On any exception
                ' the rows stay, so the mail link path below can list the files to attach.
                CreateEmailWithAttachments(emailSubject, emailBody)
                ClearEmailDatatables()
                Exit Sub
            Catch ex As Exception
                ' If COM fails, fall back to mailto
            End Try
        End If

        ' Fallback: Use mailto protocol (no attachments)
        Dim mailtoUri As New System.Text.StringBuilder()
        Dim recipientList As New List(Of String)

        For Each r As Object In dtEmailTo.Rows
            recipientList.Add(r!Email.ToString())
        Next

        Dim emailToSendTo As String = String.Join(";", recipientList)

        ' Convert HTML body to plain text for mailto compatibility
        Dim plainTextBody As String = emailBody.ToString()
        If Not String.IsNullOrEmpty(plainTextBody) Then
            ' Strip HTML tags for plain text (simple approach)
            plainTextBody = Regex.Replace(plainTextBody, "<[^>]*>", "")
            ' Decode common HTML entities
            plainTextBody = plainTextBody.Replace("&nbsp;", " ")
            ' &nbsp; is replaced with a normal space first because HtmlDecode would turn it into
            ' U+00A0. Tags are stripped before decoding, so "&lt;b&gt;" survives as literal "<b>"
            ' text.
            plainTextBody = System.Web.HttpUtility.HtmlDecode(plainTextBody)
        End If

        ' Build mailto URI
        mailtoUri.Append("mailto:")
        mailtoUri.Append(Uri.EscapeDataString(emailToSendTo))
        mailtoUri.Append("?subject=")
        mailtoUri.Append(Uri.EscapeDataString(emailSubject))

        If Not String.IsNullOrEmpty(plainTextBody) Then
            mailtoUri.Append("&body=")
            mailtoUri.Append(Uri.EscapeDataString(plainTextBody))
        End If

        ' Note: mailto protocol doesn't support attachments
        ' If we had attachments, inform the user
        If dtEmailAttList.Rows.Count > 0 Then
            Dim attachmentList As New List(Of String)
            For Each r As Object In dtEmailAttList.Rows
                attachmentList.Add(r!fileName.ToString())
            Next
            ' Lists file names only, not paths. The message appears before the mail client opens.
            XtraMessageBox.Show("Please manually attach the following files:" & vbCrLf & String.Join(vbCrLf, attachmentList), "Attachments Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' Open email client using mailto
        WebsiteLink(mailtoUri.ToString())

        ' Clear data tables
        ClearEmailDatatables()
    End Sub

    Private Sub CreateEmailWithAttachments(ByVal emailSubject As String, ByVal emailBody As String)
        ' Try to create email with attachments using COM automation
        Dim app As Object = Nothing
        Dim mailItem As Object = Nothing

        Try
            ' Try to bind to the currently running Outlook instance
            app = CreateObject("Outlook.Application")
            mailItem = app.CreateItem(0) ' 0 = olMailItem

            ' Set properties
            mailItem.Subject = emailSubject
            mailItem.HTMLBody = emailBody

            ' Build semicolon-delimited string of recipient addresses
            Dim sb As New System.Text.StringBuilder()
            For Each r As Object In dtEmailTo.Rows
                sb.Append(r!Email & ";")
            Next
            ' TrimEnd drops the trailing ";" left by the loop.
            mailItem.To = sb.ToString().TrimEnd(";"c)

            ' Add attachments from dtEmailAttList
            For Each r As Object In dtEmailAttList.Rows
                Dim fileName As String = r!fileName
                Dim filePath As String = r!filePath
                Dim fullPath As String = System.IO.Path.Combine(filePath, fileName)
                ' Missing files are skipped silently here, while the classic path throws on them.
                If System.IO.File.Exists(fullPath) Then
                    mailItem.Attachments.Add(fullPath)
                End If
            Next

            ' Display the mail (use Send() if you want to send automatically)
            mailItem.Display()

        Catch ex As Exception
            ' If COM automation fails, throw exception to trigger fallback
            Throw New Exception("Unable to create email with attachments using COM automation: " & ex.Message, ex)
        Finally
            ' Release COM objects
            If mailItem IsNot Nothing AndAlso Marshal.IsComObject(mailItem) Then
                ' Runs after the wrapping Throw as well, so COM references are released before the
                ' caller falls back to the mail link.
                Marshal.ReleaseComObject(mailItem)
            End If
            If app IsNot Nothing AndAlso Marshal.IsComObject(app) Then
                Marshal.ReleaseComObject(app)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' emailTo, emailSubject and emailBody must not be Nothing, or TrimEnd or EscapeDataString
    ''' throws.
    ''' </summary>
    Private Function BuildMailtoUri(ByVal emailTo As String, ByVal emailCc As String, ByVal emailSubject As String, ByVal emailBody As String) As String
        Dim params As New List(Of String)

        If Not String.IsNullOrWhiteSpace(emailCc) Then
            params.Add("cc=" & Uri.EscapeDataString(emailCc.TrimEnd(";")))
        End If

        params.Add("subject=" & Uri.EscapeDataString(emailSubject))
        params.Add("body=" & Uri.EscapeDataString(emailBody))

        Dim queryString As String = Uri.EscapeDataString(emailTo.TrimEnd(";"))

        ' params always holds subject and body, so this branch is never taken and the result
        ' always has a query part.
        If params.Count = 0 Then
            Return "mailto:" & queryString
        Else
            Return "mailto:" & queryString & "?" & String.Join("&", params)
        End If
    End Function

    ''' <summary>
    ''' dtEmailRecipients is not cleared here.
    ''' </summary>
    Public Sub ClearEmailDatatables()
        dtEmailTo.Clear()
        dtEmailAttList.Clear()
        dtEmailCc.Clear()
    End Sub

    Public Async Function SendEmailViaMicrosoftGraph(ByVal userEmail As String, ByVal emailSubject As String, ByVal emailBody As String, Optional ByVal emailBodyIsHtml As Boolean = True) As Task(Of Boolean)
        ' Authenticate first if there is no valid session
        If Not modMicrosoftGraphEmail.IsAuthenticated() Then
            ' Authentication runs only when there is no valid session. A failed sign-in returns
            ' False without attempting the send.
            Dim authenticated As Boolean = Await modMicrosoftGraphEmail.AuthenticateWithMicrosoft(userEmail)
            If Not authenticated Then
                Return False
            End If
        End If

        Return Await modMicrosoftGraphEmail.SendEmailViaGraphAPI(emailSubject, emailBody, emailBodyIsHtml)
    End Function
End Module
