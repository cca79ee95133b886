Imports System.Threading
Imports Prirolio

' The program, started once per test run as a user starts it: Prirolio's own entry point on a UI thread of its own,
' the login dialog answered with the seeded user, the main window shown. Message boxes the program shows are
' recorded and answered with their default button (or the answer a test queued).
Public NotInheritable Class ProgramSession
    Private Shared uiThread As Thread
    Private Shared ReadOnly started As New ManualResetEventSlim(False)
    Private Shared hooked As Boolean
    Public Shared ReadOnly Messages As New List(Of String)
    Public Shared ReadOnly Answers As New Queue(Of DialogResult)
    ' The log-in offers the user's instances: the session records their descriptions and chooses Instance.
    Public Shared Instance As String = "prirolio_demo"
    ' The login the session answers with; a test class may set another before its first Main.
    Public Shared LoginName As String = "admin@example.com"
    Public Shared ReadOnly InstancesOffered As New List(Of String)

    ' The main window after log-in; the first call starts the program.
    Public Shared ReadOnly Property Main As frmMaster
        Get
            SyncLock started
                If uiThread Is Nothing Then
                    uiThread = New Thread(AddressOf RunProgram) With {.IsBackground = True}
                    uiThread.SetApartmentState(ApartmentState.STA)
                    uiThread.Start()
                    AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf EndProgram
                End If
            End SyncLock
            Assert.True(started.Wait(TimeSpan.FromMinutes(3)), "the main window did not show: " & String.Join(" | ", Messages.ToArray()))
            Return StandardModule.mainForm
        End Get
    End Property

    Private Shared Sub RunProgram()
        Prirolio.My.MySettings.Default.LoginState = False
        Prirolio.My.MySettings.Default.FormSize = Size.Empty   ' as on a first start: the window takes the screen, not a size another run saved
        Prirolio.My.MySettings.Default.LoginInstance = ""
        AddHandler Application.Idle, AddressOf OnIdle
        Application.AddMessageFilter(New ButtonUps())
        Prirolio.My.MyApplication.Main({})
    End Sub

    ' At the end of the run the program's thread is ended as a user ends it, its windows closed, before the runtime
    ' aborts it: an abort taken in the middle of a paint reached the program's own exception handler, the thread went
    ' on, and the run never ended.
    Private Shared Sub EndProgram(sender As Object, e As EventArgs)
        Dim m = StandardModule.mainForm
        If m Is Nothing OrElse Not m.IsHandleCreated Then Return
        m.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
        uiThread.Join(TimeSpan.FromSeconds(30))
    End Sub

    Private Shared Sub OnIdle(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim login = TryCast(f, frmAlvariaLogin)
            Dim choice = TryCast(f, diaInstance)
            If choice IsNot Nothing AndAlso choice.Visible AndAlso choice.Tag Is Nothing Then
                choice.Tag = "answered"
                InstancesOffered.AddRange(dtUserCompanies.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r!InstanceDesc)))
                choice.lueUserCompanies.EditValue = Instance
                choice.btnSelectInstance.PerformClick()
            ElseIf login IsNot Nothing AndAlso login.Visible AndAlso login.Tag Is Nothing Then
                login.Tag = "answered"
                login.txtLogin.Text = LoginName
                login.txtPassword.Text = "demo"
                login.btnAlvariaLogin.PerformClick()
            ElseIf f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.Tag Is Nothing Then
                f.Tag = "answered"
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                SyncLock Messages
                    Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                End SyncLock
                If Answers.Count > 0 Then
                    f.DialogResult = Answers.Dequeue()
                ElseIf f.AcceptButton IsNot Nothing Then
                    f.AcceptButton.PerformClick()
                Else
                    f.Close()
                End If
            End If
        Next
        ' The main window is there once its Shown handler has run (the log-in and the instance choice run in its Load).
        If StandardModule.mainForm IsNot Nothing AndAlso Not hooked Then
            hooked = True
            AddHandler StandardModule.mainForm.Shown, Sub() started.Set()
        End If
    End Sub

    ' Runs code on the program's UI thread and waits for it.
    Public Shared Function Ui(Of T)(f As Func(Of T)) As T
        Return CType(Main.Invoke(f), T)
    End Function

    Public Shared Sub Ui(a As Action)
        Main.Invoke(a)
    End Sub

    ' Lets the program's message loop run (queued events, timers) for a while. A message box that the program shows
    ' inside this DoEvents (an awaited call going on) gets no Idle in its modal loop: it is answered from here.
    Public Shared Sub Pump(Optional milliseconds As Integer = 300)
        Thread.Sleep(milliseconds)
        Dim m = Main
        Dim done = m.BeginInvoke(New Action(AddressOf Application.DoEvents))
        Do Until done.AsyncWaitHandle.WaitOne(1000)
            m.BeginInvoke(New EventHandler(AddressOf OnIdle), Nothing, EventArgs.Empty)
        Loop
        m.EndInvoke(done)
    End Sub

    ' The open form or document of the given type, once the program has shown it.
    Public Shared Function Find(Of T As Control)(Optional seconds As Integer = 20) As T
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do
            Dim found = Ui(Function() Application.OpenForms.Cast(Of Form)().SelectMany(Function(f) AllControls(f)).OfType(Of T)().FirstOrDefault())
            If found IsNot Nothing Then Return found
            Pump()
        Loop While DateTime.Now < deadline
        Return Nothing
    End Function

    Public Shared Iterator Function AllControls(c As Control) As IEnumerable(Of Control)
        Yield c
        For Each child As Control In c.Controls
            For Each x In AllControls(child)
                Yield x
            Next
        Next
    End Function
End Class
