Imports System.IO

''' <summary>
''' Writes the program's log lines into one file a day in the folder that frmViewLogs reads, and
''' drops files older than loggingDays (the instance setting "Logging Days").
''' </summary>
Public Class Logger
    Public Shared loggingDays As Object
    Private Shared ReadOnly logDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Prirolio 26.1", "Logs")
    Private Shared ReadOnly lockObject As New Object

    Public Shared Sub Mark(message As String, ex As Exception)
        Try
            SyncLock lockObject
                Directory.CreateDirectory(logDir)
                Dim line = Now.ToString("yyyy-MM-dd HH:mm:ss") & " [" & modUsers.curUser & "] " & message & If(ex Is Nothing, "", " | " & ex.ToString())
                File.AppendAllText(Path.Combine(logDir, "Prirolio_" & Now.ToString("yyyyMMdd") & ".log"), line & Environment.NewLine)
                Dim days As Integer
                If Integer.TryParse(Convert.ToString(loggingDays), days) AndAlso days > 0 Then
                    For Each f In Directory.GetFiles(logDir, "*.log")
                        If File.GetLastWriteTime(f) < Now.AddDays(-days) Then File.Delete(f)
                    Next
                End If
            End SyncLock
        Catch
            ' Logging never stops the program.
        End Try
    End Sub
End Class
