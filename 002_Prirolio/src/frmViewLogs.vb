' Lists the .log files in one folder, newest first, and shows the chosen file read-only in a memo
' scrolled to its end. Picking a file in the combo raises SelectedIndexChanged, which calls
' LoadSelectedFile. RefreshFileList rebuilds that list from _logDir. The refresh button and the
' folder picker also rebuild the list and then load the selected file. _logDir is the state they
' all share, and the folder picker can replace it.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms


Public Class frmViewLogs


    Private ReadOnly cboFiles As New ComboBoxEdit() With {.Dock = DockStyle.Top}
    Private ReadOnly memo As New MemoEdit() With {.Dock = DockStyle.Fill}
    ' Where the application writes logs
    Private _logDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Prirolio 26.1", "Logs")


    Public Sub New()
        InitializeComponent()
        Text = "Log Viewer"
        Width = 1000
        Height = 700
        StartPosition = FormStartPosition.CenterParent


        ' Config controls
        cboFiles.Properties.TextEditStyle = TextEditStyles.HideTextEditor ' force picking from list


    End Sub
    Private Sub frmLogViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Add our controls
        memo.Properties.ReadOnly = True
        memo.Properties.WordWrap = False
        memo.Properties.ScrollBars = ScrollBars.Both
        memo.Properties.Appearance.Font = New Font("Consolas", 10)
        Controls.Add(memo)
        ' The Fill memo is added before the Top combo so that the combo takes its strip at the top
        ' and the memo fills the rest of the form.
        Controls.Add(cboFiles)


        ' The handler is wired before the first refresh, so setting SelectedIndex to 0 there
        ' already loads the newest file.
        AddHandler cboFiles.SelectedIndexChanged, AddressOf cboFiles_SelectedIndexChanged


        RefreshFileList(selectLatest:=True)
    End Sub
    Private Sub cboFiles_SelectedIndexChanged(sender As Object, e As EventArgs)
        LoadSelectedFile()
    End Sub


    ''' <summary>
    ''' The list is emptied first. If the folder is missing or holds no logs, the list stays empty
    ''' and the memo shows the reason instead.
    ''' </summary>
    Private Sub RefreshFileList(selectLatest As Boolean)
        cboFiles.Properties.Items.Clear()


        If Not Directory.Exists(_logDir) Then
            memo.Text = $"Log folder not found:{Environment.NewLine}{_logDir}"
            Exit Sub
        End If


        Dim files = Directory.GetFiles(_logDir, "*.log")
        If files.Length = 0 Then
            memo.Text = $"No log files found in:{Environment.NewLine}{_logDir}"
            Exit Sub
        End If


        ' Sort by LastWriteTime so the newest is at the top
        Dim sorted = files.
                    Select(Function(f) New FileInfo(f)).
                    OrderByDescending(Function(fi) fi.LastWriteTime).
                    ToList()


        For Each fi In sorted
            cboFiles.Properties.Items.Add(fi.Name)
        Next


        ' With selectLatest, the top (newest) entry is always selected. Otherwise index 0 is
        ' chosen only when nothing is selected.
        If selectLatest Then
            cboFiles.SelectedIndex = 0
        ElseIf cboFiles.Properties.Items.Count > 0 AndAlso cboFiles.SelectedIndex < 0 Then
            cboFiles.SelectedIndex = 0
        End If
    End Sub


    Private Sub LoadSelectedFile()
        Try
            ' Nothing selected (for example, an empty list) leaves the memo as it is.
            Dim name = TryCast(cboFiles.SelectedItem, String)
            If String.IsNullOrWhiteSpace(name) Then Exit Sub


            Dim fullPath = Path.Combine(_logDir, name)
            ' The file can disappear between listing and loading.
            If Not File.Exists(fullPath) Then
                memo.Text = $"Selected file not found:{Environment.NewLine}{fullPath}"
                Exit Sub
            End If


            Dim content As String
            ' Read with sharing so we can view while app logs
            Using fs As New FileStream(fullPath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Using sr As New StreamReader(fs)
                    content = sr.ReadToEnd()
                End Using
            End Using


            memo.Text = content
            ScrollToBottom()
        Catch ex As Exception
            XtraMessageBox.Show(Me, $"Unable to load log file.{Environment.NewLine}{ex.Message}", "Logs", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub ScrollToBottom()
        ' Move caret to the end and scroll into view
        memo.SelectionStart = memo.Text.Length
        memo.ScrollToCaret()
    End Sub

    Private Sub btnRefreshLog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefreshLog.ItemClick
        ' Manually refresh files and (re)load the newest
        RefreshFileList(selectLatest:=False)
        ' This is called explicitly because re-selecting the same index raises no change event.
        LoadSelectedFile()
    End Sub

    Private Sub btnOpenLogFolder_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOpenLogFolder.ItemClick
        Using f As New XtraFolderBrowserDialog
            f.Title = "Select Log Folder"
            f.SelectedPath = _logDir
            f.ShowNewFolderButton = False
            If f.ShowDialog(Me) = DialogResult.OK Then
                ' The new folder applies to every later refresh and load on this form.
                _logDir = f.SelectedPath

                ' Re-filter file list to show only *.log in this folder
                RefreshFileList(selectLatest:=True)

                ' Load the newest file immediately
                LoadSelectedFile()
            End If
        End Using
    End Sub
End Class
