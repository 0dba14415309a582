''' <summary>
''' Job 1, the start, and the trial part it rests on: the splash with its trial notice and Go, and
''' the About box with the trial status.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsSplashAndTipsAndRestoresSavedPaths()
        ' The settings are stored before Main is shown, because startup reads them.
        My.Settings.DefaultCompatBrowserPath = "/tmp/saved.browser"
        My.Settings.SaveCompatBrowserPath = True
        My.Settings.ShowAtStartup = True
        Dim form As Main = My.Forms.Main
        form.Show()
        ' Showing the main form also brings up the splash and exactly one tips dialog, since
        ' ShowAtStartup is on.
        Assert.True(My.Forms.SplashScreen1.Visible)
        Assert.Single(Application.OpenForms.OfType(Of frmTipsNew)())
        Assert.Equal("/tmp/saved.browser", form.txtCompatBrowser.Text)
        ' The saved path came back with its box ticked, so its insert is enabled; web.config has
        ' no saved path and stays disabled.
        Assert.True(form.btnInsertCompatBrowser.Enabled)
        Assert.False(form.btnInsertWebConfig.Enabled)
    End Sub

    <Fact>
    Public Sub SplashShowsTheTrialDaysOnlyInTheLastTenDays()
        ' KeepTrial wraps the run so that the trial entry it names can be rewritten by StoreTrial
        ' in between.
        KeepTrial("APPTRIAL", Sub()
                                  ' A start stored 25 days back leaves 4 days, which the splash
                                  ' shows beside the Trial label.
                                  StoreTrial("APPTRIAL", 25, 0, 1)
                                  Using splash As New SplashScreen1()
                                      splash.Show()
                                      Assert.Equal("Trial", splash.RegisterLabel.Text)
                                      Assert.Contains(" 4 days", splash.DetailLabel.Text)
                                      Assert.True(splash.GoButton.Visible)
                                  End Using
                                  ' Two days in leaves many days, so the detail label stays empty.
                                  StoreTrial("APPTRIAL", 2, 0, 1)
                                  Using splash As New SplashScreen1()
                                      splash.Show()
                                      Assert.Equal("", splash.DetailLabel.Text)
                                  End Using
                              End Sub)
    End Sub

    <Fact>
    Public Sub GoRemindsThenRefusesAnyKeyAndCloses()
        Dim reminder As String = Nothing
        Dim refusal As String = Nothing
        Dim splash As New SplashScreen1()
        KeepTrial("APPTRIAL", Sub()
                                  StoreTrial("APPTRIAL", 2, 0, 1)
                                  splash.Show()
                                  ' The three handlers answer, in order, the reminder box, the key
                                  ' prompt and the refusal box that Go opens.
                                  Answer(Sub(box)
                                             reminder = MessageText(box)
                                             box.Close()
                                         End Sub,
                                         Sub(prompt)
                                             ' The licence verifier refuses every key, so any text
                                             ' typed here ends in the refusal box.
                                             prompt.Controls.OfType(Of TextBox)().Single().Text = "ABCD-1234-EFGH"
                                             prompt.AcceptButton.PerformClick()
                                         End Sub,
                                         Sub(box)
                                             refusal = MessageText(box)
                                             box.Close()
                                         End Sub)
                                  splash.GoButton.PerformClick()
                              End Sub)
        ' Two days used leaves 27, and the reminder names them.
        Assert.Contains(" 27 days", reminder)
        Assert.False(String.IsNullOrEmpty(refusal))
        ' After the refusal the splash closes itself and is disposed.
        Assert.True(splash.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsVersionAndTrialStatusAndClosesOnEscape()
        Dim form As Main = OpenMain()
        Dim version As String = Nothing
        Dim status As String = Nothing
        Dim shown As Form = Nothing
        KeepTrial("PRODUCT_TRIAL_ID", Sub()
                                          ' 25 days stored leaves 4, the same count the splash
                                          ' shows, here in the About box status.
                                          StoreTrial("PRODUCT_TRIAL_ID", 25, 0, 1)
                                          Answer(Sub(about)
                                                     shown = about
                                                     version = DirectCast(about, AboutBox1).LabelVersion.Text
                                                     status = DirectCast(about, AboutBox1).LicenseStatusLabel.Text
                                                     ' Escape is sent to the About box itself. The last
                                                     ' assertion checks that it hid the form.
                                                     Press(about, Keys.Escape)
                                                 End Sub)
                                          Click(form, form.barHelpAbout)
                                      End Sub)
        Dim info As Version = My.Application.Info.Version
        Assert.Equal(info.Major & "." & info.Minor & "." & info.MinorRevision, version)
        Assert.Contains(" 4 days", status)
        Assert.False(shown.Visible)
    End Sub
End Class
