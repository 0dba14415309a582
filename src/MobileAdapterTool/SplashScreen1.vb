Imports Licensing

Namespace MobileAdapterTool
Public NotInheritable Class SplashScreen1
    ''' <summary>
    ''' Must stay declared above licenseDets, because field initializers run in textual order and
    ''' the licenseDets initializer calls this provider.
    ''' </summary>
    Dim objLicenseManager As New EncryptedLicenseProvider

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Runs before InitializeComponent in the constructor; a Nothing result here is what every
    ''' later branch treats as having no licence.
    ''' </summary>
    Dim licenseDets As EncryptedLicense = objLicenseManager.OpenLicenseStore(ActivationFlags.KeyValue, ActivationFlags.KeyName)

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set up the dialog text at runtime according to the application's assembly information.  

        If My.Application.Info.Title <> "" Then
            'If the application title is set, use that.
            ApplicationTitleLabel.Text = My.Application.Info.Title
        Else
            'If the application title is not set, use
            'the name of the executable.
            ApplicationTitleLabel.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' A stored licence skips registration: the Go button is hidden and the first timer tick
        ' closes the splash.
        If Not licenseDets Is Nothing Then
            GoButton.Visible = False
            SplashTimer.Enabled = True
        End If
        VersionLabel.Text = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
        'Copyright info is obtained by using the AssemblyCopyrightAttribute.
        CopyrightLabel.Text = My.Application.Info.Copyright
        ShowTrialMessage()

    End Sub
    Private Sub ShowTrialMessage()

        If licenseDets Is Nothing Then
            Dim licInfo = New TrialStatus("APPTRIAL")

            ' The warning shows only for an unlicensed trial near expiry: DaysLeft 7 with
            ' IsLicensed False passes, while DaysLeft 12 does not.
            If Not (licInfo.DaysLeft > 10 Or licInfo.IsLicensed) Then

                RegisterLabel.Text = "Trial"

                DetailLabel.Text = String.Format("You are currently using a trial version. The trial period will expire in {0} days (less than " & 10 & " days).", licInfo.DaysLeft)

            End If

        Else
            SplashTimer.Enabled = True
            ' Reloads the record from the same store before its key is shown as the detail text.
            licenseDets = objLicenseManager.OpenLicenseStore(ActivationFlags.KeyValue, ActivationFlags.KeyName)
            Dim Namee As String = "TRIAL"
            RegisterLabel.Text = Namee
            DetailLabel.Text = licenseDets.LicenseKey

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplashTimer.Tick
        Close()
    End Sub

    Private Sub Go()
        Try

            If licenseDets Is Nothing Then
                ' Drops TopMost so the message box and registration dialog are not kept behind the
                ' splash.
                Me.TopMost = False
                Dim Registration As New LicenseDetails
                Dim TrialPeriod As New TrialStatus("APPTRIAL")


                ' This is the warning test inverted: more than 10 days left, or already licensed,
                ' shows a reminder first; otherwise the dialog opens directly.
                If TrialPeriod.DaysLeft > 10 Or TrialPeriod.IsLicensed Then
                    Dim MsgDialog As DialogResult = MessageBox.Show("Your trial time will expire in " & TrialPeriod.DaysLeft & " days." + ControlChars.CrLf + ControlChars.CrLf + "Register now before the trial period expires (reminder at " & 10 & " days).")
                    ActivationFlags.catchit = True
                    licenseDets = Registration.ShowDialog("Register", "Form to register ........... ", ActivationFlags.KeyName)
                Else
                    licenseDets = Registration.ShowDialog("Register", "Form to register ........... ", ActivationFlags.KeyName)
                End If
            Else
                GoButton.Visible = False
                SplashTimer.Enabled = True
            End If
            ' Reached from both branches; any exception above skips it and is discarded, leaving
            ' the splash open.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoButton.Click
        Go()

    End Sub
End Class
End Namespace
