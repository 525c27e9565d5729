Namespace My

	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), _
	 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
	Partial Friend NotInheritable Class MySettings
		Inherits Global.System.Configuration.ApplicationSettingsBase

		Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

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

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
		 Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\GarvetecDatas.mdb;Pers" & _
				"ist Security Info=True;Jet OLEDB:Database Password=")> _
		Public Property GarvetecDatasConnectionString() As String
			Get
				Return CType(Me("GarvetecDatasConnectionString"),String)
			End Get
			Set
				Me("GarvetecDatasConnectionString") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form17() As Global.System.Drawing.Point
			Get
				Return CType(Me("form17"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form17") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form15() As Global.System.Drawing.Point
			Get
				Return CType(Me("form15"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form15") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form13() As Global.System.Drawing.Point
			Get
				Return CType(Me("form13"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form13") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form12() As Global.System.Drawing.Point
			Get
				Return CType(Me("form12"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form12") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form11() As Global.System.Drawing.Point
			Get
				Return CType(Me("form11"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form11") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form10() As Global.System.Drawing.Point
			Get
				Return CType(Me("form10"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form10") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form9() As Global.System.Drawing.Point
			Get
				Return CType(Me("form9"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form9") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form8() As Global.System.Drawing.Point
			Get
				Return CType(Me("form8"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form8") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form7() As Global.System.Drawing.Point
			Get
				Return CType(Me("form7"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form7") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form6() As Global.System.Drawing.Point
			Get
				Return CType(Me("form6"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form6") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form5() As Global.System.Drawing.Point
			Get
				Return CType(Me("form5"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form5") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form4() As Global.System.Drawing.Point
			Get
				Return CType(Me("form4"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form4") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form3() As Global.System.Drawing.Point
			Get
				Return CType(Me("form3"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form3") = value
			End Set
		End Property

		<Global.System.Configuration.UserScopedSettingAttribute(), _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
		Public Property form2() As Global.System.Drawing.Point
			Get
				Return CType(Me("form2"),Global.System.Drawing.Point)
			End Get
			Set
				Me("form2") = value
			End Set
		End Property
	End Class
End Namespace
