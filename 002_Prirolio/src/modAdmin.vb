' Holds shared state and helpers for the app. AddEventHistory writes one audit row to the
' event_history table, using the module-level EventOldValue and EventNewValue fields while it
' runs. LoadDataConnections fills dtDataConn only on its first call. IEmailSender and
' EmailAttachment define the mail contract, and FromFiles turns disk paths into EmailAttachment
' objects.
Imports MailKit.Net.Smtp
Imports MailKit
Imports System.Threading
Imports MimeKit
Imports MySqlConnector
Imports System.Net.Mail
Imports DevExpress.XtraEditors
Imports CaltaBex

Module modAdmin
    Public activeDocument As Object
    Public dtUserProfiles As New DataTable
    Public taUserProfiles As New MySqlDataAdapter
    ''' <summary>
    ''' Staging fields for AddEventHistory. They are set inside it and reset to an empty string when
    ''' it ends, so outside a call they normally read as empty.
    ''' </summary>
    Public EventOldValue As Object = ""
    Public EventNewValue As Object = ""

    ''' <summary>
    ''' Inserts one event_history row stamped with the current user, session and local time. When
    ''' RequireNote is set, it first asks for a note.
    ''' </summary>
    Public Sub AddEventHistory(EventType As String, EventDescription As String, ObjectName As String, ObjectId As Object, Optional Project As Object = Nothing, Optional OldValue As Object = "", Optional NewValue As Object = "", Optional RequireNote As Boolean = False)
        Dim strEventNote As String = ""
        If RequireNote Then
            strEventNote = ShowNotesDialog("A note is required to make this change.", "")
            ' A blank or whitespace-only note does not cancel the change. The user is warned and a
            ' fixed fallback note is stored instead.
            If String.IsNullOrWhiteSpace(strEventNote) Then
                XtraMessageBox.Show("A note is required to make this change.", "Note Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                strEventNote = "User did not provide a note."
            End If
        End If

        Using cn As New MySqlConnection(csPrirolio)
            cn.Open()
            ' Any value whose text form is empty is stored as an empty string rather than the
            ' original object.
            If OldValue.ToString = "" Then
                EventOldValue = ""
            Else
                EventOldValue = OldValue
            End If
            If NewValue.ToString = "" Then
                EventNewValue = ""
            Else
                EventNewValue = NewValue
            End If
            Dim insertDate As Date = Date.Now
            Dim insertQuery As String = "INSERT INTO event_history (EventDescription, EventDate, UserId, UserName, EventType, ObjectName, ObjectId, OldValue, NewValue, SessionId,EventNote,ProjectId) VALUES (@EventDescription, @EventDate, @UserId, @UserName, @EventType, @ObjectName, @ObjectId, @OldValue, @NewValue, @SessionId, @EventNote, @ProjectId)"
            Using cmd As New MySqlCommand(insertQuery, cn)
                cmd.Parameters.Add("@EventDescription", MySqlDbType.VarChar).Value = EventDescription
                cmd.Parameters.Add("@EventDate", MySqlDbType.DateTime).Value = insertDate
                cmd.Parameters.Add("@UserId", MySqlDbType.Int32).Value = CurUserId
                cmd.Parameters.Add("@UserName", MySqlDbType.VarChar).Value = CurUserName
                cmd.Parameters.Add("@EventType", MySqlDbType.VarChar).Value = EventType
                cmd.Parameters.Add("@ObjectName", MySqlDbType.VarChar).Value = ObjectName
                cmd.Parameters.Add("@ObjectId", MySqlDbType.Int32).Value = ObjectId
                cmd.Parameters.Add("@OldValue", MySqlDbType.VarChar).Value = EventOldValue
                cmd.Parameters.Add("@NewValue", MySqlDbType.VarChar).Value = EventNewValue
                cmd.Parameters.Add("@SessionId", MySqlDbType.Int32).Value = sessionId
                cmd.Parameters.Add("@EventNote", MySqlDbType.VarChar).Value = strEventNote
                ' If Project is omitted (Nothing), the ProjectId column is written as SQL NULL.
                cmd.Parameters.Add("@ProjectId", MySqlDbType.Int32).Value = If(Project, DBNull.Value)
                cmd.ExecuteNonQuery()
            End Using
        End Using

        ' Clears the shared staging fields so the old and new values from this call do not linger
        ' for later readers.
        EventOldValue = ""
        EventNewValue = ""
    End Sub
    Public Sub LoadDataConnections()
        ' An empty column set is treated as "not loaded yet", so the load runs once and later
        ' calls do nothing.
        If dtDataConn.Columns.Count = 0 Then
            LoadData(DS_CompanyData, dtDataConn, taDataConn, sqlDataConn, "itdataconn", True)
        End If
    End Sub

    Public Interface IEmailSender
        Function SendAsync(toAddress As String, subject As String, htmlBody As String, Optional textBody As String = Nothing, Optional ct As CancellationToken = Nothing) As Task
    End Interface

    Public Class EmailAttachment
        Public Property FileName As String
        Public Property ContentType As String
        Public Property Content As System.IO.Stream
    End Class

    ''' <summary>
    ''' Checks each path before opening it and throws FileNotFoundException at the first missing
    ''' file. The MIME type comes from the file name, and each Content is a read stream opened here
    ''' and returned undisposed to the caller.
    ''' </summary>
    Public Function FromFiles(filePaths As IEnumerable(Of String)) As IEnumerable(Of EmailAttachment)
        Dim lst As New List(Of EmailAttachment)
        For Each p In filePaths
            If Not System.IO.File.Exists(p) Then
                Throw New System.IO.FileNotFoundException(String.Format("Attachment not found: {0}", p))
            End If

            lst.Add(New EmailAttachment With {
                .FileName = System.IO.Path.GetFileName(p),
                .ContentType = MimeTypes.GetMimeType(p), ' detect from filename
                .Content = System.IO.File.OpenRead(p)
            })
        Next
        Return lst
    End Function
End Module
