' Stand-in for the licence verifier (EncryptedLicenseProvider). There is no key to verify
' against and none may be made, so it grants no licence, ever, whatever is stored or typed:
' the program runs as an unregistered trial.
Namespace Licensing
    Friend Class EncryptedLicenseProvider

        ''' <summary>
        ''' Verifies a licence key. Always refuses: returns Nothing.
        ''' </summary>
        Public Function GetLicense(ByVal licenseKey As String, ByVal flags As Integer) As EncryptedLicense
            Return Nothing
        End Function

        ''' <summary>
        ''' Reads the licence stored in the current user's registry (keyName, valueName) and
        ''' verifies it, which always refuses: returns Nothing.
        ''' </summary>
        Public Function OpenLicenseStore(ByVal valueName As String, ByVal keyName As String) As EncryptedLicense
            Dim stored As Object = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\" & keyName, valueName, Nothing)
            Return GetLicense(CStr(stored), ActivationFlags.Default)
        End Function
    End Class
End Namespace
