Namespace Licensing
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
	 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Friend Class LicenseMessages
		
		Private Shared resourceMan As Global.System.Resources.ResourceManager
		
		Private Shared resourceCulture As Global.System.Globalization.CultureInfo
		
		Friend Sub New()
			MyBase.New
		End Sub
		
		<Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
			Get
				If Object.ReferenceEquals(resourceMan, Nothing) Then
					Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(StringTable.GetString(12638), GetType(LicenseMessages).Assembly)
					resourceMan = temp
				End If
				Return resourceMan
			End Get
		End Property
		
		<Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
			Get
				Return resourceCulture
			End Get
			Set
				resourceCulture = value
			End Set
		End Property
		
		Friend Shared ReadOnly Property AuthenticatingTxt() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(12715), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property AuthenticationErrorMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(12750), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property AuthenticationErrorTitle() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(12795), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property AuthenticationsExceededMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(12844), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property ConfirmUninstallMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(12897), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property ConfirmUninstallTitle() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(12936), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property ConnectionErrorMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(12979), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property EvaluationExpiredMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13016), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property EvaluationInvalidMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13057), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property InvalidAuthenticationKeyMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13098), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property InvalidAuthenticationKeyTitle() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13153), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property InvalidComputerMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13212), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property InvalidILSFile() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13249), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property InvalidKeyMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13278), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property InvalidKeyTitle() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13305), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property InvalidLicenseTitle() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13336), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property InvalidProductMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13375), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property InvalidSignatureMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13410), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property LicenseFile() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13449), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property LicenseFileFilter() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13472), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property LicenseInstalledTxt() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13507), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property LoadLicenseTitle() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13546), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property NoLicenseInstalledTxt() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13579), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property ReadErrorMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13622), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property ReadErrorTitle() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13647), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property ReadXmlErrorMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13676), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property SaveLicenseTitle() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13707), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property UnauthenticatedLicenseMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13740), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property UninstallErrorMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13791), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property UninstallErrorTitle() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13826), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property UnknownProductTxt() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13865), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property WaitTxt() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13900), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property WriteErrorMsg() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13915), resourceCulture)
			End Get
		End Property
		
		Friend Shared ReadOnly Property WriteErrorTitle() As String
			Get
				Return ResourceManager.GetString(StringTable.GetString(13942), resourceCulture)
			End Get
		End Property
	End Class
End Namespace
