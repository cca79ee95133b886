' Stand-in for classic Outlook (ProgId "Outlook.Application"), the mail program the project drives by automation.
' CreateItem(0) gives a mail item; its Display writes the draft (to, subject, attachment paths, body) as a text file
' into the outbox folder named by the environment variable PRIROLIO_OUTLOOK_OUTBOX (default ~/.prirolio/outbox).
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("Outlook.Application")>
Public Class Application
    Public ReadOnly Property Session As New [Namespace]

    Public Function CreateItem(itemType As Integer) As MailItem
        Return New MailItem
    End Function
End Class

Public Class [Namespace]
    ' No mail accounts are set up in the stand-in.
    Public ReadOnly Property Accounts As New List(Of Object)
End Class

Public Class MailItem
    Public Property [To] As String = ""
    Public Property Subject As String = ""
    Public Property HTMLBody As String = ""
    Public Property SendUsingAccount As Object
    Public ReadOnly Property Attachments As New Attachments

    Public Sub Display()
        Dim outbox = Environment.GetEnvironmentVariable("PRIROLIO_OUTLOOK_OUTBOX")
        If String.IsNullOrEmpty(outbox) Then outbox = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".prirolio", "outbox")
        Directory.CreateDirectory(outbox)
        Dim lines As New List(Of String) From {"To: " & [To], "Subject: " & Subject}
        lines.AddRange(Attachments.Paths.Select(Function(p) "Attachment: " & p))
        lines.Add("")
        lines.Add(HTMLBody)
        File.WriteAllLines(Path.Combine(outbox, $"draft-{DateTime.Now:yyyyMMdd-HHmmss-fffffff}.txt"), lines)
    End Sub
End Class

Public Class Attachments
    Friend ReadOnly Paths As New List(Of String)

    ' Like Outlook, a file that is not there can't be attached.
    Public Sub Add(source As String)
        If Not File.Exists(source) Then Throw New FileNotFoundException("Cannot add the attachment; no file was found.", source)
        Paths.Add(source)
    End Sub
End Class
