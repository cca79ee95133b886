Namespace My
	
	<Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
	Partial Friend NotInheritable Class MySettings
		Inherits Global.System.Configuration.ApplicationSettingsBase
		
		Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
		
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
	    Private Shared addedHandler As Boolean

	    Private Shared addedHandlerLockObject As New Object

	    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
	    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
	        If My.Application.SaveMySettingsOnExit Then
	            My.Settings.Save()
	        End If
	    End Sub
#End If
#End Region
		
		Public Shared ReadOnly Property [Default]() As MySettings
			Get
				
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
				Return defaultInstance
			End Get
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
		Public Property alvariaSavePassword() As Boolean
			Get
				Return CType(Me("alvariaSavePassword"),Boolean)
			End Get
			Set
				Me("alvariaSavePassword") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("demo")>  _
		Public Property alvariaPassword() As String
			Get
				Return CType(Me("alvariaPassword"),String)
			End Get
			Set
				Me("alvariaPassword") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
		Public Property ScriptErrors() As Boolean
			Get
				Return CType(Me("ScriptErrors"),Boolean)
			End Get
			Set
				Me("ScriptErrors") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
		Public Property FormLocation() As Global.System.Drawing.Point
			Get
				Return CType(Me("FormLocation"),Global.System.Drawing.Point)
			End Get
			Set
				Me("FormLocation") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("1920, 1080")>  _
		Public Property FormSize() As Global.System.Drawing.Size
			Get
				Return CType(Me("FormSize"),Global.System.Drawing.Size)
			End Get
			Set
				Me("FormSize") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
		Public Property LoginState() As Boolean
			Get
				Return CType(Me("LoginState"),Boolean)
			End Get
			Set
				Me("LoginState") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("")>  _
		Public Property LoginInstance() As String
			Get
				Return CType(Me("LoginInstance"),String)
			End Get
			Set
				Me("LoginInstance") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("")>  _
		Public Property MainFormState() As String
			Get
				Return CType(Me("MainFormState"),String)
			End Get
			Set
				Me("MainFormState") = value
			End Set
		End Property
		
		<Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("Server=dbserver.example;Port=3306;Database=prod_app_system;Uid=appuser;Pwd=YOUR_PASSWORD;")>  _
		Public ReadOnly Property csPrirolioSystem() As String
			Get
				Return CType(Me("csPrirolioSystem"),String)
			End Get
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("prirolio")>  _
		Public Property UserName() As String
			Get
				Return CType(Me("UserName"),String)
			End Get
			Set
				Me("UserName") = value
			End Set
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
		Public Property MustUpgrade() As Boolean
			Get
				Return CType(Me("MustUpgrade"),Boolean)
			End Get
			Set
				Me("MustUpgrade") = value
			End Set
		End Property
		
		<Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("26.1.16")>  _
		Public ReadOnly Property CurrentRelease() As String
			Get
				Return CType(Me("CurrentRelease"),String)
			End Get
		End Property
	End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.Prirolio.My.MySettings
            Get
                Return Global.Prirolio.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
