Imports System.IO
Imports Prirolio

' The seeded user logs in through the program's own start, chooses one of the two instances offered and reaches
' the main window.
Public Class StartTests
    <Fact>
    Public Sub LogIn_ShowsMainWindowWithInstanceCompanyAndPermittedPages()
        Dim main = ProgramSession.Main
        Assert.Contains("Prirolio (vendor)", ProgramSession.InstancesOffered)
        Assert.Contains("Prirolio Demo Company", ProgramSession.InstancesOffered)
        Assert.Equal("prirolio_demo", curInstance)
        Assert.Equal(1, CInt(curCompany))
        Assert.True(ProgramSession.Ui(Function() main.Visible))
        Assert.NotEmpty(ProgramSession.Ui(Function() main.documentManager.View.Documents.Cast(Of Object).ToList()))
    End Sub

    ' A user whose account is disabled (status other than 100) signs in through the login dialog: the program refuses
    ' them with its own "Invalid Credentials" message and ends (Logout's Environment.Exit) without a main window. It runs
    ' in a child Prirolio.exe with a clean HOME (the login form shows the saved defaults).
    <Fact>
    Public Sub LogIn_DisabledUser_IsRefusedWithoutMainWindow()
        Dim system = CaltaBex.modPrirolio.csPrirolioSystem
        Dim login = "disabled." & Guid.NewGuid().ToString("N").Substring(0, 8) & "@example.com"
        DbFixture.ScalarOn(system, "INSERT INTO `User` (UserId, UserPw, UserStatus, UserDefInstance) VALUES (@p0, 'demo', 0, 'prirolio_demo'); " &
                           "INSERT INTO userinstance (UserId, InstanceId, CompanyId) VALUES (@p0, 'prirolio_demo', 1)", login)
        Dim home = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "start-disabled-" & Guid.NewGuid().ToString("N"))).FullName
        Dim psi As New ProcessStartInfo("mono", "--debug Prirolio.exe") With {
            .UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory,
            .RedirectStandardOutput = True, .RedirectStandardError = True}
        psi.EnvironmentVariables("HOME") = home
        psi.EnvironmentVariables.Remove("XDG_DATA_HOME")
        psi.EnvironmentVariables.Remove("XDG_CONFIG_HOME")
        Using p = Process.Start(psi)
            p.BeginOutputReadLine()
            p.BeginErrorReadLine()
            Try
                Dim window = Xdo("search --sync --onlyvisible --name ""^Fabrikam Data Services$""").Split(ChrW(10)).First()
                Dim okBefore = Xdo("search --onlyvisible --name ""^OK$""").Split(ChrW(10))
                Threading.Thread.Sleep(2000)
                Xdo("windowfocus " & window)
                Xdo("mousemove --window " & window & " 200 100 click 1")   ' the login box; the password box keeps "demo"
                Threading.Thread.Sleep(1000)
                Xdo("key End")
                Xdo("key --repeat 20 BackSpace")
                Xdo("type " & login)
                Xdo("key Return")
                Dim ok = ""
                Dim deadline = DateTime.Now.AddSeconds(60)
                While ok = "" AndAlso DateTime.Now < deadline AndAlso Not p.HasExited
                    ok = Xdo("search --onlyvisible --name ""^OK$""").Split(ChrW(10)).Except(okBefore).FirstOrDefault()
                    If ok = "" Then Threading.Thread.Sleep(500)
                End While
                Assert.False(String.IsNullOrEmpty(ok), "no message box showed")
                Xdo("mousemove --window " & ok & " 10 10 click 1")
                Assert.True(p.WaitForExit(60000), "the program did not end")
                Assert.Equal(1, p.ExitCode) ' Logout's Environment.Exit(1)
                Dim logs = Path.Combine(home, ".local", "share", "Prirolio 26.1", "Logs")
                Assert.False(Directory.Exists(logs) AndAlso Directory.GetFiles(logs).Any(Function(f) File.ReadAllText(f).Contains("Login Successful")), "the disabled user was logged in")
            Finally
                If Not p.HasExited Then p.Kill()
                Directory.Delete(home, True)
                DbFixture.ScalarOn(system, "DELETE FROM userinstance WHERE UserId = @p0; DELETE FROM `User` WHERE UserId = @p0", login)
            End Try
        End Using
    End Sub
End Class
