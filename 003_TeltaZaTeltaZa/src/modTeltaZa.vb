Option Explicit On
Imports System.Net.Mail
Imports System.IO
Imports System.Text
Imports System.Data
Imports System.Diagnostics

Public Module modTeltaZa

    ''' <summary>
    ''' SMTP configuration used to build and send an email.
    ''' </summary>
    Public Class MailOptions
        ''' <summary>The SMTP server hostname (for example, "smtp.company.com").</summary>
        Public Property SmtpHost As String = ""
        ''' <summary>The SMTP server port. Defaults to 587, the standard submission port for SSL/STARTTLS.</summary>
        Public Property SmtpPort As Integer = 587
        ''' <summary>When True, encrypts the connection to the SMTP server with SSL/STARTTLS.</summary>
        Public Property EnableSsl As Boolean = True
        ''' <summary>When True, uses the default credentials of the current user instead of a username/password.</summary>
        Public Property UseDefaultCredentials As Boolean = False
        ''' <summary>The SMTP account username. When blank and UseDefaultCredentials is False, the default network credentials are used.</summary>
        Public Property Username As String = Nothing
        ''' <summary>The SMTP account password, used together with Username.</summary>
        Public Property Password As String = Nothing
        ''' <summary>Optional application name written into the X-Mailer header of the outgoing mail.</summary>
        Public Property AppName As String = "Prirolio"
    End Class

    ''' <summary>
    ''' Sends an email from fromAddress to toAddress with the given subject and body
    ''' using the supplied SMTP options. This is a plain composer - it does not look
    ''' anything up or open the Outlook UI; it just delivers the message.
    ''' Supports multiple To/Cc/Bcc recipients, HTML or plain-text bodies and
    ''' file attachments.
    ''' </summary>
    ''' <param name="options">SMTP connection/credential settings (see MailOptions).</param>
    ''' <param name="fromAddress">Sender address (required).</param>
    ''' <param name="toAddresses">One or many recipient addresses, separated by ";"
    ''' or "," (required).</param>
    ''' <param name="subject">Message subject.</param>
    ''' <param name="body">Message body text.</param>
    ''' <param name="isBodyHtml">
    ''' True (default) sends the body as HTML; False sends it as plain text.
    ''' </param>
    ''' <param name="ccAddresses">Optional Cc recipients, separated by ";" or ",".</param>
    ''' <param name="bccAddresses">Optional Bcc recipients, separated by ";" or ",".</param>
    ''' <param name="dtEmailAtt">
    ''' Optional datatable of attachments. Each row is expected to have one column
    ''' holding a full file path (the first column is used if none of the common
    ''' path column names - FilePath, Path, AttachmentPath, AttPath, File, Filename -
    ''' are present). Every non-blank value is converted to an attachment; a missing
    ''' file raises a FileNotFoundException.
    ''' </param>
    Public Sub SendEmail(options As MailOptions,
                         fromAddress As String,
                         toAddresses As String,
                         subject As String,
                         body As String,
                         Optional isBodyHtml As Boolean = True,
                         Optional ccAddresses As String = Nothing,
                         Optional bccAddresses As String = Nothing,
                         Optional dtEmailAtt As DataTable = Nothing)

        If options Is Nothing Then Throw New ArgumentNullException(NameOf(options))
        If String.IsNullOrWhiteSpace(options.SmtpHost) Then Throw New ArgumentException("SMTP host is required.", NameOf(options.SmtpHost))
        If String.IsNullOrWhiteSpace(fromAddress) Then Throw New ArgumentException("From address is required.", NameOf(fromAddress))
        If String.IsNullOrWhiteSpace(toAddresses) Then Throw New ArgumentException("To address(es) required.", NameOf(toAddresses))

        Using mail = New MailMessage()
            ' Throws if fromAddress is not a valid address, before any recipients are parsed.
            mail.From = New MailAddress(fromAddress)

            AddAddresses(mail.To, toAddresses)
            ' Cc and Bcc are optional, so blank values are skipped instead of being split.
            If Not String.IsNullOrWhiteSpace(ccAddresses) Then AddAddresses(mail.CC, ccAddresses)
            If Not String.IsNullOrWhiteSpace(bccAddresses) Then AddAddresses(mail.Bcc, bccAddresses)

            mail.Subject = subject
            mail.Body = body
            mail.IsBodyHtml = isBodyHtml
            ' The header is added only for a non-blank AppName.
            If Not String.IsNullOrWhiteSpace(options.AppName) Then
                mail.Headers.Add("X-Mailer", options.AppName)
            End If

            ' Attachments from the datatable (one path value per row).
            If dtEmailAtt IsNot Nothing AndAlso dtEmailAtt.Rows.Count > 0 Then
                Dim pathColumn As String = ResolveAttachmentColumn(dtEmailAtt)
                For Each row As DataRow In dtEmailAtt.Rows
                    Dim oVal As Object = row(pathColumn)
                    ' A DBNull cell is not Nothing, but Convert.ToString turns it into an empty
                    ' string, so the length check below skips it.
                    If oVal Is Nothing Then Continue For
                    Dim filePath As String = Convert.ToString(oVal).Trim()
                    If filePath.Length = 0 Then Continue For
                    ' A missing file throws here, before any SMTP connection is opened, so nothing
                    ' is sent. Attachments already added are released when the Using block around
                    ' the message ends.
                    If Not File.Exists(filePath) Then Throw New FileNotFoundException($"Attachment not found: {filePath}", filePath)
                    mail.Attachments.Add(New Attachment(filePath))
                Next
            End If

            Using smtp = New SmtpClient(options.SmtpHost, options.SmtpPort)
                smtp.EnableSsl = options.EnableSsl
                smtp.UseDefaultCredentials = options.UseDefaultCredentials
                ' With default credentials on, Credentials is left as set by
                ' UseDefaultCredentials. Otherwise a blank Username still falls back to the
                ' process's network credentials.
                If Not options.UseDefaultCredentials Then
                    If String.IsNullOrWhiteSpace(options.Username) Then
                        smtp.Credentials = System.Net.CredentialCache.DefaultNetworkCredentials
                    Else
                        ' A missing password is sent as an empty string.
                        smtp.Credentials = New System.Net.NetworkCredential(options.Username, If(options.Password, ""))
                    End If
                End If
                smtp.Send(mail)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Opens new Outlook (modern client) with a draft email prepopulated with
    ''' the supplied recipients, subject, body and attachment list, falling back
    ''' to Outlook on the web when the client cannot be started.
    ''' Attachments are added by the user in the new Outlook UI.
    ''' </summary>
    ''' <param name="toAddresses">One or many recipients, separated by ";" or ",".</param>
    ''' <param name="subject">Draft subject.</param>
    ''' <param name="body">Draft body.</param>
    ''' <param name="ccAddresses">Optional Cc recipients.</param>
    ''' <param name="bccAddresses">Optional Bcc recipients.</param>
    ''' <param name="dtEmailAtt">
    ''' Optional attachment datatable. Attachment full paths are added to the draft body so
    ''' they are visible, and can then be attached manually in new Outlook.
    ''' </param>
    Public Sub CreateNewOutlookEmail(toAddresses As String,
                                     subject As String,
                                     body As String,
                                     Optional ccAddresses As String = Nothing,
                                     Optional bccAddresses As String = Nothing,
                                     Optional dtEmailAtt As DataTable = Nothing)

        ' A null body becomes empty, and with no paths it is passed on unchanged.
        Dim draftBody As String = If(body, String.Empty)
        Dim attachmentPaths As List(Of String) = GetAttachmentPaths(dtEmailAtt)
        If attachmentPaths.Count > 0 Then
            draftBody = BuildBodyWithAttachmentList(draftBody, attachmentPaths)
        End If

        ' OrElse tries the web compose URL only when the desktop client launch threw.
        Dim opened As Boolean =
            TryStartUri(BuildOutlookComposeUrl(toAddresses, ccAddresses, bccAddresses, subject, draftBody)) OrElse
            TryStartUri(BuildOutlookWebComposeUrl(toAddresses, ccAddresses, bccAddresses, subject, draftBody))

        If Not opened Then
            ' Reached only when both the desktop and the web launch failed.
            Throw New InvalidOperationException("Unable to open a new email draft in new Outlook. Verify Outlook/new Outlook is installed or accessible.")
        End If
    End Sub

    ' Parses "a@x.com; b@y.com,c@z.com" and appends each address to the collection.
    Private Sub AddAddresses(col As MailAddressCollection, addresses As String)
        For Each addr As String In SplitAddresses(addresses)
            ' Add parses the text as an address and throws on a malformed one, so one bad entry
            ' stops the whole send.
            col.Add(addr)
        Next
    End Sub

    ' Common column names that a datatable of email attachments may use to hold the
    ' full file path. Falls back to the first column if none match.
    Private Function ResolveAttachmentColumn(dt As DataTable) As String
        ' Candidates are checked in this order and the first present name wins.
        For Each candidate In New String() {"FilePath", "Path", "AttachmentPath", "AttPath", "File", "Filename"}
            If dt.Columns.Contains(candidate) Then Return candidate
        Next
        ' Any column other than a known name is read as a path, whatever it holds.
        Return dt.Columns(0).ColumnName
    End Function

    Private Function BuildOutlookComposeUrl(toAddresses As String,
                                            ccAddresses As String,
                                            bccAddresses As String,
                                            subject As String,
                                            body As String) As String
        Dim query As String = BuildComposeQuery(toAddresses, ccAddresses, bccAddresses, subject, body)
        Return "ms-outlook://compose?" & query
    End Function

    Private Function BuildOutlookWebComposeUrl(toAddresses As String,
                                               ccAddresses As String,
                                               bccAddresses As String,
                                               subject As String,
                                               body As String) As String
        Dim query As String = BuildComposeQuery(toAddresses, ccAddresses, bccAddresses, subject, body)
        Return "https://outlook.office.com/mail/deeplink/compose?" & query
    End Function

    Private Function BuildComposeQuery(toAddresses As String,
                                       ccAddresses As String,
                                       bccAddresses As String,
                                       subject As String,
                                       body As String) As String
        Dim pairs As New List(Of String)
        AddQueryValue(pairs, "to", JoinForCompose(toAddresses))
        AddQueryValue(pairs, "cc", JoinForCompose(ccAddresses))
        AddQueryValue(pairs, "bcc", JoinForCompose(bccAddresses))
        AddQueryValue(pairs, "subject", If(subject, String.Empty))
        AddQueryValue(pairs, "body", If(body, String.Empty))
        ' Pairs keep the fixed order to, cc, bcc, subject, body, and omitted ones leave no stray
        ' "&".
        Return String.Join("&", pairs)
    End Function

    Private Sub AddQueryValue(pairs As List(Of String), key As String, value As String)
        ' Blank values are left out entirely, so an empty Cc adds no "cc=" pair.
        If String.IsNullOrWhiteSpace(value) Then Return
        pairs.Add(key & "=" & Uri.EscapeDataString(value))
    End Sub

    Private Function JoinForCompose(addresses As String) As String
        ' SplitAddresses calls Split on its argument, so Nothing is replaced with an empty string
        ' first.
        Dim parsed As IEnumerable(Of String) = SplitAddresses(If(addresses, String.Empty))
        Return String.Join(";", parsed)
    End Function

    Private Function GetAttachmentPaths(dtEmailAtt As DataTable) As List(Of String)
        Dim paths As New List(Of String)
        ' No columns or no rows gives an empty list, so the body is left without an attachment
        ' section.
        If dtEmailAtt Is Nothing OrElse dtEmailAtt.Columns.Count = 0 OrElse dtEmailAtt.Rows.Count = 0 Then
            Return paths
        End If

        Dim pathColumn As String = ResolveAttachmentColumn(dtEmailAtt)
        For Each row As DataRow In dtEmailAtt.Rows
            Dim oVal As Object = row(pathColumn)
            If oVal Is Nothing Then Continue For
            Dim p As String = Convert.ToString(oVal).Trim()
            If p.Length = 0 Then Continue For
            paths.Add(p)
        Next
        Return paths
    End Function

    Private Function BuildBodyWithAttachmentList(body As String,
                                                 attachmentPaths As IEnumerable(Of String)) As String
        Dim sb As New StringBuilder()
        sb.Append(body)
        ' The blank-line separator is added only when there is body text, so an empty body starts
        ' directly with the list.
        If sb.Length > 0 Then
            sb.AppendLine()
            sb.AppendLine()
        End If
        sb.AppendLine("Attachments to add in new Outlook:")
        For Each filePath As String In attachmentPaths
            sb.AppendLine("- " & filePath)
        Next
        Return sb.ToString()
    End Function

    Private Function TryStartUri(targetUri As String) As Boolean
        Try
            ' UseShellExecute must be True so the URI goes to its registered protocol handler or
            ' browser rather than being run as a program file.
            Process.Start(New ProcessStartInfo(targetUri) With {.UseShellExecute = True})
            Return True
        Catch When Environment.OSVersion.Platform = PlatformID.Unix
            ' Mono's shell start never reaches the desktop's handler, so the URI goes to xdg-open itself.
            Try
                Process.Start("xdg-open", """" & targetUri & """")
                Return True
            Catch
                Return False
            End Try
        Catch
            Return False
        End Try
    End Function

    ' Splits "a@x.com; b@y.com,c@z.com" into a list of non-blank addresses.
    Private Iterator Function SplitAddresses(addresses As String) As IEnumerable(Of String)
        For Each a As String In addresses.Split(New Char() {";"c, ","c}, StringSplitOptions.RemoveEmptyEntries)
            Dim trimmed As String = a.Trim()
            If trimmed.Length > 0 Then Yield trimmed
        Next
    End Function

End Module
