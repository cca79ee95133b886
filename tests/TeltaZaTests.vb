Imports System.IO
Imports MimeKit
Imports TeltaZa.TeltaZa

' TeltaZa's two public calls, through modTeltaZa as it is.
Public Class TeltaZaTests
    Private Shared Function TempFolder() As String
        Dim d = Path.Combine(Path.GetTempPath(), "prirolio-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    Private Shared Function Attachments(ParamArray files As String()) As DataTable
        Dim dt As New DataTable()
        dt.Columns.Add("FilePath", GetType(String))
        For Each f In files
            dt.Rows.Add(f)
        Next
        Return dt
    End Function

    <Fact>
    Public Sub SendEmail_DeliversRecipientsSubjectAndAttachment()
        Dim dir = TempFolder()
        Dim att = Path.Combine(dir, "quote.txt")
        File.WriteAllText(att, "quote")
        Dim server As New SmtpStandIn.SmtpServer(0, Path.Combine(dir, "outbox"))
        server.Start()
        Try
            Dim opts As New modTeltaZa.MailOptions With {.SmtpHost = "127.0.0.1", .SmtpPort = server.Port, .EnableSsl = False, .Username = "estimator", .Password = "pw"}
            modTeltaZa.SendEmail(opts, "from@example.com", "a@example.com; b@example.com", "Bid 42", "<p>Hello</p>",
                                 ccAddresses:="c@example.com", dtEmailAtt:=Attachments(att))
        Finally
            server.Stop()
        End Try
        Dim stored = Directory.GetFiles(Path.Combine(dir, "outbox"))
        Assert.Single(stored)
        Dim msg = MimeMessage.Load(stored(0))
        Assert.Equal({"a@example.com", "b@example.com"}, msg.To.Mailboxes.Select(Function(m) m.Address))
        Assert.Equal("c@example.com", msg.Cc.Mailboxes.Single().Address)
        Assert.Equal("Bid 42", msg.Subject)
        Assert.Equal("quote.txt", msg.Attachments.OfType(Of MimePart)().Single().FileName)
        Assert.Contains("a@example.com, b@example.com, c@example.com", msg.Headers("X-Envelope-To"))
    End Sub

    <Fact>
    Public Sub SendEmail_MissingAttachment_ThrowsAndSendsNothing()
        Dim dir = TempFolder()
        Dim server As New SmtpStandIn.SmtpServer(0, Path.Combine(dir, "outbox"))
        server.Start()
        Try
            Dim opts As New modTeltaZa.MailOptions With {.SmtpHost = "127.0.0.1", .SmtpPort = server.Port, .EnableSsl = False}
            Assert.Throws(Of FileNotFoundException)(
                Sub() modTeltaZa.SendEmail(opts, "from@example.com", "a@example.com", "s", "b", dtEmailAtt:=Attachments(Path.Combine(dir, "missing.pdf"))))
        Finally
            server.Stop()
        End Try
        Assert.Empty(Directory.GetFiles(Path.Combine(dir, "outbox")))
    End Sub

    <Fact>
    Public Sub CreateNewOutlookEmail_HandsComposeUriToTheSystem()
        Dim dir = TempFolder()
        Dim log = Path.Combine(dir, "opened.log")
        Environment.SetEnvironmentVariable("PRIROLIO_OPEN_LOG", log)
        modTeltaZa.CreateNewOutlookEmail("a@example.com;b@example.com", "Change order 7", "Please review.", "c@example.com",
                                         dtEmailAtt:=Attachments("/tmp/co7.pdf"))
        Dim deadline = DateTime.Now.AddSeconds(10)
        While Not File.Exists(log) AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Dim opened = File.ReadAllLines(log).Single()
        Assert.StartsWith("ms-outlook://compose?", opened)
        Dim query = opened.Substring(opened.IndexOf("?"c) + 1).Split("&"c).ToDictionary(Function(p) p.Split("="c)(0), Function(p) Uri.UnescapeDataString(p.Split("="c)(1)))
        Assert.Equal("a@example.com;b@example.com", query("to"))
        Assert.Equal("c@example.com", query("cc"))
        Assert.Equal("Change order 7", query("subject"))
        Assert.EndsWith("Attachments to add in new Outlook:" & Environment.NewLine & "- /tmp/co7.pdf" & Environment.NewLine, query("body"))
    End Sub
End Class
