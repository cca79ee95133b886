Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
            ' The program's own handlers record a crash in seiexceptions (StandardModule).
            AddHandler Global.System.AppDomain.CurrentDomain.UnhandledException, AddressOf Global.Prirolio.StandardModule.AlvariaExceptionHandler
            AddHandler Global.System.Windows.Forms.Application.ThreadException, AddressOf Global.Prirolio.StandardModule.AlvariaThreadExceptionHandler
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Prirolio.frmMaster
        End Sub
    End Class
End Namespace
