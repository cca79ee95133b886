Imports DevExpress.XtraEditors
Public Class UpdateChecker
    Dim LatestInstallerUrl As String = "https://deploy.example/Prirolio/"

    ''' <summary>
    ''' Reads the version the server requires and, if it is newer than CurrentVersion, offers to
    ''' download and run its installer; an empty or missing value ends the check silently.
    ''' </summary>
    Public Sub CheckForUpdates()
        Dim latestVersion As String = GetLatestVersionFromDB()
        If String.IsNullOrEmpty(latestVersion) Then Exit Sub

        If IsNewerVersion(latestVersion, CurrentVersion) Then
            ' The wait form is stopped before the modal prompt and restarted only when the user
            ' accepts.
            StopWaitForm()
            Dim result = XtraMessageBox.Show(
                $"A new version ({latestVersion}) is available. You are running {CurrentVersion}." & vbCrLf & vbCrLf &
                "Do you want to upgrade now?",
                "Prirolio Update Available",
                MessageBoxButtons.YesNo,
                MessageBoxIcon.Information
            )

            If result = DialogResult.Yes Then
                StartWaitForm("Downloading update...", "Loading...")
                DownloadAndRunInstaller(latestVersion)
            End If
        End If
    End Sub

    Private Function GetLatestVersionFromDB() As String
        Try
            Using conn As New MySqlConnector.MySqlConnection(My.Settings.csPrirolioSystem)
                conn.Open()
                Using cmd As New MySqlConnector.MySqlCommand("SELECT MinimumVersion FROM Instance WHERE InstanceId=@Instance", conn)
                    cmd.Parameters.AddWithValue("@Instance", curInstance)
                    Dim result = cmd.ExecuteScalar()
                    ' No matching Instance row gives Nothing; a database NULL becomes an empty
                    ' string, which CheckForUpdates also treats as no update.
                    If result Is Nothing Then Return Nothing
                    Return result.ToString()
                End Using
            End Using
        Catch ex As Exception
            ' Any connection or query failure is shown and then logs the user out; Nothing is
            ' returned so the check ends.
            MessageBox.Show("Error checking for updates: " & ex.Message)
            Logout()
        End Try
        Return Nothing
    End Function

    Private Function IsNewerVersion(latest As String, current As String) As Boolean
        Try
            ' Parsing as Version compares numerically, so "1.10.0" is newer than "1.9.0" even
            ' though a string comparison would rank it lower.
            Dim latestVer = New Version(latest)
            Dim currentVer = New Version(current)
            Return latestVer > currentVer
        Catch
            ' If either string cannot be parsed, any difference at all counts as newer.
            Return latest <> current
        End Try
    End Function

    Private Sub DownloadAndRunInstaller(version As String)
        Dim tempPath As String = ""
        Try
            ' For example, version "2.3.1" gives "Prirolio_2.3.1.msi", which is used both in the
            ' URL and as the temp file name.
            Dim installerName As String = $"Prirolio_{version}.msi"
            ' The version comes from the database, so names with invalid characters or path parts
            ' are rejected before they reach the file system.
            If installerName.IndexOfAny(IO.Path.GetInvalidFileNameChars()) >= 0 OrElse
               IO.Path.GetFileName(installerName) <> installerName Then
                MessageBox.Show("No installer URL found for version " & version)
                Exit Sub
            End If

            LatestInstallerUrl = System.IO.Path.Combine(LatestInstallerUrl, Uri.EscapeDataString(installerName))

            If String.IsNullOrEmpty(LatestInstallerUrl) Then
                MessageBox.Show("No installer URL found for version " & version)
                Exit Sub
            End If
            ' Download to temp folder
            tempPath = IO.Path.Combine(IO.Path.GetTempPath(), installerName)
            Using client As New Net.WebClient()
                ' DownloadFile blocks until the whole file is written to tempPath.
                client.DownloadFile(LatestInstallerUrl, tempPath)
            End Using

            ' Launch the installer
            StopWaitForm()
            WebsiteLink(tempPath)

            ' Close the app
            Environment.Exit(1)
        Catch ex As Exception
            XtraMessageBox.Show("Update failed for path(" & tempPath & "): " & ex.Message)
            ' The app exits with code 1 on failure as well as after a successful launch.
            Environment.Exit(1)
        End Try
    End Sub
End Class
