' Composes and sends an email from a form. The To, Cc and attachment grids are bound to their
' tables, and SendEmail builds a MimeKit message from those tables plus the subject and body
' controls. Contacts are picked through diaSelectContacts, whose ticked rows are looked up by id
' in dtAddCoCnInfo to get a name and address. Attachments come from a file dialog that opens in
' the project directory. SendMail checks for at least one To row, hides the form and calls
' SendEmail, then closes the form only when the send flag was set.
Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit
Imports MailKit.Net.Smtp
Imports MimeKit

Public Class frmEmailClient

    Public bckGroundWorkder As New System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Set True only after SmtpClient.Send returns without throwing. SendMail and the Send button
    ''' read it to decide between closing the form and showing it again.
    ''' </summary>
    Public send As Boolean = False

    Public includeAttachments As Boolean
    ''' <summary>
    ''' When not Nothing, SendEmail uses only element 0 and adds From, To, Cc and the receipt header
    ''' onto that message instead of creating a new one.
    ''' </summary>
    Public emailExisting() As MimeMessage

    Public prjNu As Integer
    ''' <summary>
    ''' Starting folder for the attachment file dialog.
    ''' </summary>
    Public prjDirectory As String

    ''' <summary>
    ''' Grid view that was clicked last, which btnDelete acts on. It is Nothing until one of the
    ''' three grids is clicked, and delete does nothing until then.
    ''' </summary>
    Private dgv As GridView

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SmtpSetup()
        ' Runs after InitializeComponent because SetupEmail assigns DataSource on grid controls
        ' that the designer creates.
        SetupEmail()

    End Sub

    ''' <summary>
    ''' Builds the message and sends it synchronously on the calling thread, so the UI is blocked
    ''' until the SMTP call returns or throws.
    ''' </summary>
    Public Sub SendEmail()

        Dim m As MimeMessage
        If emailExisting Is Nothing Then
            m = New MimeMessage
        Else
            m = emailExisting(0)
        End If

        m.From.Add(New MimeKit.MailboxAddress(curUserFullName, curUserEmail))
        ' Asks the receiving client for a read receipt to the sender's address, which is written
        ' in angle brackets.
        m.Headers.Add("Disposition-Notification-To", "<" & curUserEmail & ">")

        'To
        For Each dr In dtEmailTo.Rows
            ' Each row's Name and Email columns become one mailbox, added in table order.
            m.To.Add(New MimeKit.MailboxAddress(dr.Item("Name"), dr.Item("Email")))
        Next

        'CC
        For Each dr In dtEmailCc.Rows
            m.Cc.Add(New MimeKit.MailboxAddress(dr.Item("Name"), dr.Item("Email")))
        Next

        m.Subject = txtEmailSubject.Text

        ' The same editor text feeds both the HTML and plain-text parts. The text part is set only
        ' for a non-blank body, so a blank body gets no text part.
        Dim bodyBuilder = New MimeKit.BodyBuilder With {
            .HtmlBody = txtEmailBody.Text
        }
        If Not String.IsNullOrWhiteSpace(txtEmailBody.Text) Then bodyBuilder.TextBody = txtEmailBody.Text

        ' The If branch is empty: with no attachment rows, nothing is attached.
        If dtEmailAttList.Rows.Count = 0 Then
        Else
            'attachments
            Dim att As New List(Of EmailAttachment)

            ' A missing or unreadable file throws inside the Try, and the empty Catch skips that
            ' row, so the message goes out with the remaining attachments.
            For Each dr In dtEmailAttList.Rows
                Dim fileName As String = dr.Item("fileName")
                Dim filePath As String = dr.Item("filePath")

                Try
                    If Not File.Exists(filePath) Then
                        Throw New FileNotFoundException($"Attachment not found: {filePath}")
                    End If

                    ' The attachment name is taken from the path, not from the fileName column.
                    ' The stream opened here becomes the part's content.
                    Dim item As New EmailAttachment With {
                    .FileName = Path.GetFileName(filePath),
                    .ContentType = MimeTypes.GetMimeType(filePath),
                    .Content = File.OpenRead(filePath)
                }
                    att.Add(item)
                    bodyBuilder.Attachments.Add(item.FileName, item.Content)
                Catch ex As Exception
                End Try
            Next

        End If
        ' With both a text and an HTML part this yields multipart/alternative, which is wrapped in
        ' multipart/mixed when there are attachments.
        m.Body = bodyBuilder.ToMessageBody

        ' Sent through the client SmtpSetup connected and authenticated when the form was created.
        Try
            CType(EmailClient, SmtpClient).Send(m)
            send = True
        Catch ex As Exception
            ' On failure send keeps its previous value, and the box shows the full ex.ToString
            ' text.
            XtraMessageBox.Show("Email could not be sent, please contact Administrator." & ex.ToString, "Email Send", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Adds at most one file per call. SafeFileName is empty when the dialog is cancelled, which
    ''' ends the method. Otherwise the full path and bare name are added in the table's column
    ''' order.
    ''' </summary>
    Private Sub AddEmailAttachment()


        Dim openFileDialog1 As OpenFileDialog = New OpenFileDialog()
        openFileDialog1.InitialDirectory = prjDirectory
        openFileDialog1.ShowDialog()

        If openFileDialog1.SafeFileName = "" Then
            Exit Sub
        End If

        dtEmailAttList.Rows.Add(openFileDialog1.FileName, openFileDialog1.SafeFileName)

    End Sub

    Public Sub SetupEmailTables()

        grcEmailTo.DataSource = dtEmailTo
        grcEmailCc.DataSource = dtEmailCc

    End Sub

    Private Sub frmEmailClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim docWidth = Me.txtEmailBody.Document.Sections(0).Page.Width
        Dim controlW As Single = Me.txtEmailBody.ClientSize.Width
        ' Shows the body editor in the simple view.
        txtEmailBody.ActiveViewType = RichEditViewType.Simple

    End Sub

    ''' <summary>
    ''' After this, the grids edit their tables directly, so rows deleted in a grid are also gone
    ''' from what SendEmail reads.
    ''' </summary>
    Public Sub SetupEmail()

        SetupEmailTables()
        SetupEmailAttachments()

    End Sub

    Public Sub SetupEmailAttachments()

        grcAttachments.DataSource = dtEmailAttList

    End Sub

    ''' <summary>
    ''' On Cancel nothing changes. Each row with Selected = True is found by AddCoCnId through
    ''' Rows.Find, which needs that id as dtAddCoCnInfo's primary key. Its AddCnFnLn and AddCnEm
    ''' values fill a new To row, and duplicates are not filtered.
    ''' </summary>
    Public Sub AddEmailTo()

        Dim dia As New diaSelectContacts
        dia.ShowDialog()
        If dia.DialogResult = DialogResult.Cancel Then
            Exit Sub
        End If

        For Each dr In dia.dtSelectContacts.Rows
            If dr("Selected") = True Then
                Dim id As Integer = dr("AddCoCnId")
                Dim row As DataRow = dtEmailTo.NewRow
                row("Name") = dtAddCoCnInfo.Rows.Find(id)("AddCnFnLn")
                row("Email") = dtAddCoCnInfo.Rows.Find(id)("AddCnEm")
                dtEmailTo.Rows.Add(row)
            End If
        Next

        dia.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow as AddEmailTo, but for Cc. The picker is given a copy of dtAddCoCnInfo, so ticking
    ''' rows leaves the source table unchanged, along with its table adapter.
    ''' </summary>
    Public Sub AddEmailCc()

        Dim dia As New diaSelectContacts
        dia.dtSelectContacts = dtAddCoCnInfo.Copy
        dia.taSelectContacts = taAddCoCnInfo

        dia.ShowDialog()
        If dia.DialogResult = DialogResult.Cancel Then
            Exit Sub
        End If

        For Each dr In dia.dtSelectContacts.Rows
            If dr("Selected") = True Then
                Dim id As Integer = dr("AddCoCnId")
                Dim row As DataRow = dtEmailCc.NewRow
                row("Name") = dtAddCoCnInfo.Rows.Find(id)("AddCnFnLn")
                row("Email") = dtAddCoCnInfo.Rows.Find(id)("AddCnEm")
                dtEmailCc.Rows.Add(row)
            End If
        Next

        dia.Dispose()

    End Sub

    ''' <summary>
    ''' Only the To table is checked, so a message with Cc recipients alone is refused with a
    ''' warning.
    ''' </summary>
    Public Sub SendMail()

        If dtEmailTo.Rows.Count = 0 Then
            XtraMessageBox.Show("Email could not be sent, There are no recipients.", "Email Send", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The form is hidden while the send blocks. Close and Dispose run only when SendEmail sent the
        ' message; after a failed send the form is shown again with what was composed.
        Me.Hide()
        SendEmail()
        If Not send Then
            Me.Show()
            Exit Sub
        End If
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub btnEmailSend_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEmailSend.ItemClick
        SendMail()
        ' When send is True, SendMail has already closed and disposed the form before these tables
        ' are cleared.
        If Not send Then Exit Sub
        dtEmailAttList.Clear()
        dtEmailAttList.Clear()
        dtEmailCc.Clear()
    End Sub

    Private Sub btnAttach_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAttach.ItemClick
        AddEmailAttachment()
    End Sub

    Private Sub btnEmailTo_Click(sender As Object, e As EventArgs) Handles btnEmailTo.Click
        AddEmailTo()
    End Sub

    Private Sub btnEmailCc_Click(sender As Object, e As EventArgs) Handles btnEmailCc.Click
        AddEmailCc()
    End Sub

    Private Sub btnEmailAttach_Click(sender As Object, e As EventArgs) Handles btnEmailAttach.Click
        AddEmailAttachment()
    End Sub

    Private Sub frmEmailClient_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Runs on every close, including the Close that SendMail makes after a successful send.
        ClearEmailDatatables()
    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDelete.ItemClick

        If dgv Is Nothing Then Exit Sub
        dgv.DeleteSelectedRows()

    End Sub

    Private Sub grcEmailTo_Click(sender As Object, e As EventArgs) Handles grcEmailTo.Click
        ' Each grid click records its view so that the delete button targets that grid.
        dgv = dgvEmailTo
    End Sub

    Private Sub grcEmailCc_Click(sender As Object, e As EventArgs) Handles grcEmailCc.Click
        dgv = dgvEmailCc
    End Sub

    Private Sub grcAttachments_Click(sender As Object, e As EventArgs) Handles grcAttachments.Click
        dgv = dgvAttachments
    End Sub

    Private Sub dgvEmailTo_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvEmailTo.PopupMenuShowing
        ' All three grids open the same popContacts menu at the cursor, except for the summary
        ' footer menu.
        If e.MenuType = GridMenuType.Summary Then Exit Sub

        popContacts.ShowPopup(MousePosition)
    End Sub

    Private Sub dgvEmailCc_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvEmailCc.PopupMenuShowing
        If e.MenuType = GridMenuType.Summary Then Exit Sub

        popContacts.ShowPopup(MousePosition)
    End Sub

    Private Sub dgvAttachments_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvAttachments.PopupMenuShowing
        If e.MenuType = GridMenuType.Summary Then Exit Sub

        popContacts.ShowPopup(MousePosition)
    End Sub

End Class
