''' <summary>
''' The dialogs of the main form: Options, Tip of the Day and Help.
''' </summary>
Public Class DialogTests
    Inherits FormTest

    <Fact>
    Public Sub OptionsShowTheSettingsAndOkSavesThemAndUnlocksInstall()
        ' Set before the form opens, so the Options dialog must show the stored value, which
        ' shownSplash captures.
        My.Settings.ShowSplashScreen = True
        Dim form As Main = OpenMain()
        UnlockInputs(form)
        ' A path is filled in so that, once OK turns the GAC option on, the install button has
        ' what it needs to become enabled.
        form.txtMobilePath.Text = "/tmp/Adapters.dll"
        Dim shownSplash As Boolean
        ' The handler is registered before the menu click that opens the dialog. It reads the
        ' checkbox first, then changes three settings and confirms.
        Answer(Sub(dialog)
                   Dim options As Settings = DirectCast(dialog, Settings)
                   shownSplash = options.SplashScreenCheck.Checked
                   options.ColorsCheckBox.Checked = True
                   options.GacUtilCheck.Checked = True
                   options.GacUtilText.Text = "/usr/bin"
                   options.OkButton.PerformClick()
               End Sub)
        Click(form, form.barFileOptions)
        Assert.True(shownSplash)
        ' Reload rereads the stored settings and drops unsaved changes, so these checks pass only
        ' if OK saved them.
        My.Settings.Reload()
        Assert.True(My.Settings.doColorCode And My.Settings.UseGacUtil)
        Assert.Equal("/usr/bin", My.Settings.sGacUtilPath)
        Assert.True(form.btnInstall.Enabled)
    End Sub

    <Fact>
    Public Sub TipOfTheDayShowsTipsFromItsFileAndShowAtStartupLastsPastTheEnd()
        Dim tipsFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources", "TIPOFDAY.TXT")
        Dim tipLines As String() = IO.File.ReadAllLines(tipsFile)
        Dim form As Main = OpenMain()
        Dim tips As New List(Of String)
        Answer(Sub(dialog)
                   Dim tipForm As frmTipsNew = DirectCast(dialog, frmTipsNew)
                   ' Only membership in the file's lines is checked afterwards, not which tips
                   ' appear or in what order.
                   Assert.True(tipForm.LoadTips(tipsFile))
                   tips.Add(tipForm.lblTipText.Text)
                   tipForm.NextTipButton.PerformClick()
                   tips.Add(tipForm.lblTipText.Text)
                   tipForm.LoadTipsAtStartup.Checked = True
                   tipForm.OkButton.PerformClick()
               End Sub)
        Click(form, form.barHelpTips)
        Assert.Equal(2, tips.Count)
        Assert.All(tips, Sub(tip) Assert.Contains(tip, tipLines))
        ' ShowAtStartup is read back only after the program ends, so the ticked box must outlast
        ' shutdown.
        EndProgram()
        My.Settings.Reload()
        Assert.True(My.Settings.ShowAtStartup)
    End Sub

    <Fact>
    Public Sub HelpHandsTheHelpFileToTheViewer()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "AppTests")
        Directory.CreateDirectory(folder)
        Dim viewer As String = Path.Combine(folder, "viewer.sh")
        Dim asked As String = Path.Combine(folder, "asked.txt")
        IO.File.Delete(asked)
        ' The script writes its first argument, the path it was asked to open, into asked.txt.
        IO.File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$1"" > " & asked & vbLf)
        Process.Start("chmod", "+x " & viewer).WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Dim form As Main = OpenMain()
        Press(form, Keys.F1)
        Dim waited As Integer = 0
        ' The viewer runs as its own process, so the test polls for its file at most 100 times 100
        ' ms, about ten seconds.
        While Not IO.File.Exists(asked) AndAlso waited < 100
            Threading.Thread.Sleep(100)
            waited += 1
        End While
        ' The expected path is compared with forward slashes, the form in which the viewer
        ' receives it.
        Assert.Equal((Application.StartupPath & Hidden(9838)).Replace("\", "/"), IO.File.ReadAllText(asked).Trim())
    End Sub
End Class
