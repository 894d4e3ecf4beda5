Namespace My
	
	<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "12.0.0.0"),  _
	 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
	Partial Friend NotInheritable Class MySettings
		Inherits Global.System.Configuration.ApplicationSettingsBase
		
		Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
		
		Public Shared ReadOnly Property [Default]() As MySettings
			Get
				Return defaultInstance
			End Get
		End Property
		
		<Global.System.Configuration.UserScopedSettingAttribute(),  _
		 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.Configuration.DefaultSettingValueAttribute("Imports System.Resources" & vbCrLf & "Imports System.Security" & vbCrLf & "Imports System.Reflection" & vbCrLf & vbCrLf & _
			"<Assembly: AllowPartiallyTrustedCallers>" & vbCrLf & "<Assembly: NeutralResourcesLanguage(""en-US"")>" & vbCrLf & "<Assembly: AssemblyVersion(""15.1.5.0"")>" & vbCrLf & vbCrLf & _
			"Namespace DevExpress.UserSkins" & vbCrLf & vbTab & "Public Class CustomNorletraSkinProject" & vbCrLf & _
			vbTab & vbTab & "Public ReadOnly Property SkinInfo1() As String()" & vbCrLf & _
			vbTab & vbTab & vbTab & "Get" & vbCrLf & _
			vbTab & vbTab & vbTab & vbTab & "Return New String(1) {""NorletraSkin"", ""norletraskin.""}" & vbCrLf & _
			vbTab & vbTab & vbTab & "End Get" & vbCrLf & _
			vbTab & vbTab & "End Property" & vbCrLf & vbCrLf & _
			vbTab & vbTab & "' Public Function get_SkinInfo1() As String()" & vbCrLf & _
			vbTab & vbTab & "' " & vbTab & "Return New String(1) {""NorletraSkin"", ""norletraskin.""}" & vbCrLf & _
			vbTab & vbTab & "' End Function" & vbCrLf & _
			vbTab & "End Class" & vbCrLf & _
			"End Namespace")>  _
		Public Property SkinProjectSource() As String
			Get
				Return CType(Me("SkinProjectSource"),String)
			End Get
			Set
				Me("SkinProjectSource") = value
			End Set
		End Property
	End Class
End Namespace

Namespace My
	
	<Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
	 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
	Friend Module MySettingsProperty
		
		<Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
		Friend ReadOnly Property Settings() As Global.SynoFen.My.MySettings
			Get
				Return Global.SynoFen.My.MySettings.Default
			End Get
		End Property
	End Module
End Namespace
