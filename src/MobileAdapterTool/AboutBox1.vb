' Fills an About dialog from the assembly's application info when the form loads, then reports
' licensing. A license is requested once when the form is constructed. If none is returned, trial
' status decides whether an expiry warning appears; otherwise the license key is shown.
Imports Licensing
Namespace MobileAdapterTool
Public NotInheritable Class AboutBox1

    Dim LicenseProvider As New EncryptedLicenseProvider
    ''' <summary>
    ''' This field initializer runs at construction, so the license is looked up before the Load
    ''' handler runs.
    ''' </summary>
    Dim CurrentLicense As EncryptedLicense = LicenseProvider.GetLicense("PRODUCT_LICENSE_ID", ActivationFlags.ControlCode)

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        ' An empty title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.MinorRevision
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description

        ShowLicenseStatus()
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub AboutBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub ShowLicenseStatus()
        If CurrentLicense Is Nothing Then
            Dim status As New TrialStatus("PRODUCT_TRIAL_ID")
            ' With 11 days remaining, or an expired trial, the labels keep their designer text;
            ' with 7 days, the warning appears.
            If status.DaysRemaining > 10 Or status.HasExpired Then Exit Sub

            RegisterLabel.Text = ("Expires on")
            LicenseStatusLabel.Text = String.Format("Your license expires in {0} days. Please contact RENTADEX Team at least " & 10 & " days before your license expires.", status.DaysRemaining)
        Else
            ' The license is requested again here, replacing the value read at construction.
            CurrentLicense = LicenseProvider.GetLicense("PRODUCT_LICENSE_ID", ActivationFlags.ControlCode)
            RegisterLabel.Text = ("Expires on")
            LicenseStatusLabel.Text = CurrentLicense.LicenseKey
        End If
    End Sub

End Class
End Namespace
