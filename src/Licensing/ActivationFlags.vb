Namespace Licensing
    ''' <summary>
    ''' The flags passed to GetLicense, where a licence is stored, and the shared message box of
    ''' the licensing part.
    ''' </summary>
    Friend NotInheritable Class ActivationFlags
        Public Const [Default] As Integer = 0
        Public Const ControlCode As Integer = 1

        ' The licence lives in the current user's registry, under KeyName, in the value KeyValue.
        Public Const KeyName As String = "Software\MobileAdapterTool"
        Public Const KeyValue As String = "LicenseKey"

        ' Set once the trial reminder has been shown in this run.
        Public Shared catchit As Boolean

        Public Shared Sub ShowMessage(ByVal text As String)
            MessageBox.Show(text, My.Application.Info.Title)
        End Sub
    End Class
End Namespace
