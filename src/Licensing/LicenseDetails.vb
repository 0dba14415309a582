Imports Microsoft.Win32

Namespace Licensing
    ''' <summary>
    ''' The registration prompt: asks for a licence key and hands it to the verifier. Returns the
    ''' licence the key unlocks, stored under keyName, or Nothing when the key is refused or the
    ''' prompt is cancelled.
    ''' </summary>
    Friend Class LicenseDetails

        Public Function ShowDialog(ByVal title As String, ByVal text As String, ByVal keyName As String) As EncryptedLicense
            Using prompt As New Form(), message As New Label(), keyBox As New TextBox(), okButton As New Button()
                prompt.Text = title
                prompt.FormBorderStyle = FormBorderStyle.FixedDialog
                prompt.StartPosition = FormStartPosition.CenterScreen
                prompt.ClientSize = New Size(360, 100)
                message.SetBounds(10, 10, 340, 20)
                message.Text = text
                keyBox.SetBounds(10, 35, 340, 20)
                okButton.SetBounds(275, 65, 75, 25)
                okButton.Text = "OK"
                okButton.DialogResult = DialogResult.OK
                prompt.AcceptButton = okButton
                prompt.Controls.AddRange(New Control() {message, keyBox, okButton})
                If prompt.ShowDialog() <> DialogResult.OK Then Return Nothing

                Dim license As EncryptedLicense = New EncryptedLicenseProvider().GetLicense(keyBox.Text, ActivationFlags.Default)
                If license Is Nothing Then
                    ActivationFlags.ShowMessage("The licence key is not valid.")
                Else
                    Registry.CurrentUser.CreateSubKey(keyName).SetValue(ActivationFlags.KeyValue, license.LicenseKey)
                End If
                Return license
            End Using
        End Function
    End Class
End Namespace
