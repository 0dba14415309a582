Imports System.Reflection

''' <summary>
''' The main form's jobs, each run from its menu item, tool bar button, shortcut or button, and the
''' rules they rest on.
''' </summary>
Public Class MainFormTests
    Inherits FormTest

    ''' <summary>
    ''' Program is the assembly under test and serves as the control assembly; the test assembly
    ''' serves as the adapter assembly, whose only namespace is My.
    ''' </summary>
    Private ReadOnly Program As Assembly = GetType(Main).Assembly
    Private ReadOnly TestAssembly As Assembly = GetType(FormTest).Assembly

    ''' <summary>
    ''' Each Answer is queued before the key or button that opens the file dialog, so the dialog
    ''' finds its chosen file when it appears.
    ''' </summary>
    Private Sub LoadBoth(ByVal form As Main)
        Answer(ChooseFile(Program.Location))
        Press(form, Keys.F2)
        Answer(ChooseFile(TestAssembly.Location))
        Click(form, form.barBtnGetMobile)
    End Sub

    ''' <summary>
    ''' All temporary files share the AppTests folder; a file of the same name is overwritten, so
    ''' each test starts with known content.
    ''' </summary>
    Private Shared Function TempFile(ByVal name As String, ByVal content As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "AppTests")
        Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, name)
        IO.File.WriteAllText(file, content)
        Return file
    End Function

    <Fact>
    Public Sub LoadControlAssemblyListsEachNamespaceOnceAndUnlocksStepTwo()
        Dim form As Main = OpenMain()
        ' Reset first, so that step two is shown locked before the load and unlocked after it.
        Click(form, form.barBtnReset)
        Assert.False(form.barBtnGetMobile.Enabled)
        Answer(ChooseFile(Program.Location))
        Press(form, Keys.F2)
        ' Assert.Equal compares the sequences in order, so the combo must list the distinct
        ' non-null namespaces in the order GetTypes gives them.
        Dim expected As IEnumerable(Of String) = Program.GetTypes().Select(Function(t) t.Namespace).Where(Function(n) n IsNot Nothing).Distinct()
        Assert.Equal(expected, form.cboControl.Items.Cast(Of String)())
        Assert.Equal(Program.GetName().ToString(), form.lblCtrl.Text)
        Assert.True(form.barBtnGetMobile.Enabled)
        Assert.True(form.GroupBox1.Enabled And form.GroupBox2.Enabled)
        ' LastPath keeps the folder of the chosen file, not the file itself.
        Assert.Equal(Path.GetDirectoryName(Program.Location), My.Settings.LastPath)
    End Sub

    <Fact>
    Public Sub LoadAdapterAssemblySkipsTypesWithoutANamespace()
        Dim form As Main = OpenMain()
        Answer(ChooseFile(TestAssembly.Location))
        Click(form, form.barBtnGetMobile)
        ' The test assembly's types without a namespace are left out, leaving only My.
        Assert.Equal(New String() {"My"}, form.cboMobile.Items.Cast(Of String)())
        Assert.Equal(TestAssembly.GetName().ToString(), form.lblMobile.Text)
        Assert.Equal(TestAssembly.Location, form.txtMobilePath.Text)
        Assert.True(form.barBtnCombine.Enabled)
        ' A successful load leaves the status caption empty.
        Assert.Equal("", form.StatusItem.Caption)
    End Sub

    <Fact>
    Public Sub CombineWritesBothEntriesFromTheChosenNamesAndRefusesWithoutANamespace()
        Dim form As Main = OpenMain()
        LoadBoth(form)
        form.cboControl.SelectedItem = "MobileAdapterTool"
        form.txtControlClass.Text = "GridAdapter"
        ' With only the control side chosen, Combine refuses: the caption shows Hidden(8620), no
        ' entry is written and copying stays disabled.
        Press(form, Keys.F5)
        Assert.Equal(Hidden(8620), form.StatusItem.Caption)
        Assert.Equal("", form.Compat.Text)
        Assert.False(form.barBtnCopy.Enabled)

        form.cboMobile.SelectedItem = "My"
        form.txtMobileClass.Text = "MobileGrid"
        Click(form, form.barBtnCombine)
        ' Each entry is namespace, Hidden(585), class name, Hidden(8939), then the full assembly
        ' name shown on the form.
        Assert.Contains("MobileAdapterTool" & Hidden(585) & "GridAdapter" & Hidden(8939) & form.lblCtrl.Text, form.Compat.Text)
        Assert.Contains("My" & Hidden(585) & "MobileGrid" & Hidden(8939) & form.lblMobile.Text, form.Compat.Text)
        ' The second text is built only from the adapter assembly's name and namespace, not from
        ' the class names.
        Assert.Equal(Hidden(8987) & form.lblMobile.Text & Hidden(9034) & "My" & Hidden(9061), form.Safe.Text)
        Assert.True(form.barBtnCopy.Enabled)
        Assert.NotEqual(Color.Blue, form.Compat.ForeColor)

        ' Colour coding is read when Combine runs, not when the form opens, so a second F5 turns
        ' the text blue.
        My.Settings.doColorCode = True
        Press(form, Keys.F5)
        Assert.Equal(Color.Blue, form.Compat.ForeColor)
    End Sub

    <Fact>
    Public Sub CopyCutAndPasteGoThroughTheClipboard()
        Dim form As Main = OpenMain()
        form.Compat.Text = "adapter entry"
        Press(form, Keys.Control Or Keys.C)
        Assert.Equal("adapter entry", Clipboard.GetText())
        ' The copy status is two hidden texts joined together.
        Assert.Equal(Hidden(9407) & Hidden(9426), form.StatusItem.Caption)

        ' The clipboard is overwritten first, so the next check proves that Cut put the text there
        ' again.
        Clipboard.SetText("other")
        form.tsmiCut.PerformClick()
        Assert.Equal("", form.Compat.Text)
        Assert.Equal("adapter entry", Clipboard.GetText())

        ' Paste brings back the text that Cut removed.
        form.tsmiPaste.PerformClick()
        Assert.Equal("adapter entry", form.Compat.Text)
    End Sub

    <Fact>
    Public Sub ResetReturnsToTheStartingState()
        Dim form As Main = OpenMain()
        form.lblCtrl.Text = "Controls"
        form.cboMobile.Items.Add("Adapters")
        form.txtControlClass.Text = "GridAdapter"
        form.Compat.Text = "entry"
        form.txtMobilePath.Text = "/tmp/Adapters.dll"
        form.barBtnCombine.Enabled = True
        form.GroupBox1.Enabled = True
        ' Every field was filled in directly, so F12 must clear them itself. The joined string is
        ' empty only if all four are empty.
        Press(form, Keys.F12)
        Assert.Equal("", form.lblCtrl.Text & form.txtControlClass.Text & form.Compat.Text & form.txtMobilePath.Text)
        Assert.Empty(form.cboMobile.Items)
        Assert.False(form.barBtnGetMobile.Enabled Or form.barBtnCombine.Enabled Or form.GroupBox1.Enabled)
    End Sub

    <Fact>
    Public Sub PickedFilesGetTheTextBeforeTheirMarker()
        ' Each file holds its marker text, which the insert places the new entry before.
        Dim browser As String = TempFile("App.browser", "<browsers>" & Hidden(10310) & "</browsers>")
        Dim webConfig As String = TempFile("web.config", "<configuration>" & Hidden(10485) & "</configuration>")
        Dim form As Main = OpenMain()
        form.StatusItem.Caption = "earlier message"
        Answer(ChooseFile(browser))
        form.btnCompatBrowser.PerformClick()
        Answer(ChooseFile(webConfig))
        form.btnWebConfig.PerformClick()
        Assert.Equal(browser, form.txtCompatBrowser.Text)
        Assert.Equal(webConfig, form.txtWebConfig.Text)
        ' Choosing a file clears the earlier status message.
        Assert.Equal("", form.StatusItem.Caption)
        ' An insert button stays disabled until its checkbox is ticked.
        Assert.False(form.btnInsertCompatBrowser.Enabled)
        form.chkCompatBrowser.Checked = True
        form.chkWebConfig.Checked = True
        Assert.True(form.btnInsertCompatBrowser.Enabled And form.btnInsertWebConfig.Enabled)

        form.Compat.Text = "ADAPTER"
        form.Safe.Text = "CONFIG"
        form.btnInsertCompatBrowser.PerformClick()
        Assert.Equal(Hidden(10347), form.StatusItem.Caption)
        form.btnInsertWebConfig.PerformClick()
        Assert.Equal(Hidden(10516), form.StatusItem.Caption)
        ' The browser file gets Compat and web.config gets Safe, each wrapped in Hidden(10638) and
        ' Hidden(10643), with the marker kept after it.
        Assert.Equal("<browsers>" & Hidden(10638) & "ADAPTER" & Hidden(10643) & Hidden(10310) & "</browsers>", IO.File.ReadAllText(browser))
        Assert.Equal("<configuration>" & Hidden(10638) & "CONFIG" & Hidden(10643) & Hidden(10485) & "</configuration>", IO.File.ReadAllText(webConfig))
    End Sub

    <Fact>
    Public Sub InsertRefusesEmptyTextAndLeavesAFileWithoutItsMarkerUnchanged()
        Dim browser As String = TempFile("Plain.browser", "<browsers></browsers>")
        Dim form As Main = OpenMain()
        form.txtCompatBrowser.Text = browser
        form.chkCompatBrowser.Checked = True
        ' Text of spaces only counts as empty and is refused with Hidden(10219).
        form.Compat.Text = "   "
        form.btnInsertCompatBrowser.PerformClick()
        Assert.Equal(Hidden(10219), form.StatusItem.Caption)

        form.Compat.Text = "ADAPTER"
        form.btnInsertCompatBrowser.PerformClick()
        ' A file without its marker gives a failure caption, and the file keeps its exact content.
        Assert.StartsWith(Hidden(8461), form.StatusItem.Caption)
        Assert.Contains(Hidden(10650), form.StatusItem.Caption)
        Assert.Equal("<browsers></browsers>", IO.File.ReadAllText(browser))

        form.txtWebConfig.Text = TempFile("Locked.config", Hidden(10485))
        form.chkWebConfig.Checked = True
        form.Safe.Text = "CONFIG"
        ' FileShare.Read denies other writers, so the insert cannot write while this stream is
        ' open, and its failure is shown.
        Using New FileStream(form.txtWebConfig.Text, FileMode.Open, FileAccess.Read, FileShare.Read)
            form.btnInsertWebConfig.PerformClick()
        End Using
        Assert.Contains(Hidden(10687), form.StatusItem.Caption)
    End Sub

    <Fact>
    Public Sub TickedPathsAreSavedOnCloseAndReturnAtTheNextStart()
        Dim form As Main = OpenMain()
        form.txtCompatBrowser.Text = "/srv/site/App.browser"
        form.chkCompatBrowser.Checked = True
        form.txtWebConfig.Text = "/srv/site/web.config"
        ' Closing saves a path only when its box is ticked; the unticked web.config path is stored
        ' as empty.
        form.Close()
        My.Settings.Reload()
        Assert.Equal("/srv/site/App.browser", My.Settings.DefaultCompatBrowserPath)
        Assert.Equal("", My.Settings.DefaultWebConfigPath)

        ' A second start restores the ticked path and enables its insert button from the saved
        ' settings.
        Dim again As Main = OpenMain()
        Assert.Equal("/srv/site/App.browser", again.txtCompatBrowser.Text)
        Assert.True(again.chkCompatBrowser.Checked And again.btnInsertCompatBrowser.Enabled)
        Assert.Equal("", again.txtWebConfig.Text)

        again.chkCompatBrowser.Checked = False
        again.Close()
        ' SaveCompatBrowserPath is checked after the program ends, so unticking must be saved as
        ' well.
        EndProgram()
        My.Settings.Reload()
        Assert.False(My.Settings.SaveCompatBrowserPath)
    End Sub

    <Fact>
    Public Sub GacButtonsRefuseWhileThePathOrTheOptionIsUnset()
        Dim form As Main = OpenMain()
        UnlockInputs(form)
        ' With no adapter path, uninstall refuses with Hidden(10710).
        form.btnUnInstall.PerformClick()
        Assert.Equal(Hidden(10710), form.StatusItem.Caption)
        form.txtMobilePath.Text = Program.Location
        ' This test sets no GAC option, so even with a path install stays disabled and uninstall
        ' refuses with Hidden(10787).
        Assert.False(form.btnInstall.Enabled)
        form.btnUnInstall.PerformClick()
        Assert.Equal(Hidden(10787), form.StatusItem.Caption)
    End Sub

    <Fact>
    Public Sub FailedGacInstallShowsItsErrorAndInstallsNothing()
        My.Settings.UseGacUtil = True
        My.Settings.sGacUtilPath = "/usr/bin"
        Dim form As Main = OpenMain()
        UnlockInputs(form)
        form.txtMobilePath.Text = TestAssembly.Location
        Assert.True(form.btnInstall.Enabled)
        form.btnInstall.PerformClick()
        Assert.StartsWith(Hidden(8461), form.StatusItem.Caption)
        Assert.Contains(Hidden(11073), form.StatusItem.Caption)
        form.txtMobilePath.Text = Path.Combine(Path.GetTempPath(), "Missing.dll")
        ' For a missing file, GacInstall throws FileNotFoundException before gacutil is ever run.
        form.btnInstall.PerformClick()
        Assert.Contains(Hidden(11244), form.StatusItem.Caption)
        form.txtMobilePath.Text = TestAssembly.Location
        ' gacutil -u ends with 0 even when it removed nothing, but Publish throws on a count of 0,
        ' so this uninstall is reported as failing.
        form.btnUnInstall.PerformClick()
        Assert.Contains(Hidden(11207), form.StatusItem.Caption)
        ' Listing the GAC confirms that the failed install left no entry behind.
        Using list As Process = Process.Start(New ProcessStartInfo("gacutil", "-l App.Tests") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Assert.Contains("Number of items = 0", list.StandardOutput.ReadToEnd())
        End Using
    End Sub

    <Fact>
    Public Sub PublicKeyTokenOfAChosenAssemblyIsShown()
        Dim form As Main = OpenMain()
        ' The xUnit assembly is used because it has a public key token to show.
        Dim signed As Assembly = GetType(FactAttribute).Assembly
        Dim shown As String = Nothing
        Answer(ChooseFile(signed.Location), Sub(box)
                                                shown = MessageText(box)
                                                box.Close()
                                            End Sub)
        Click(form, form.PublicKeyTokenButton)
        ' Each token byte is formatted with Hidden(8416) and the pieces are joined in byte order,
        ' which must match the message box text.
        Assert.Equal(String.Concat(signed.GetName().GetPublicKeyToken().Select(Function(b) String.Format(Hidden(8416), b))), shown)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgramAndSavesTheTickedPath()
        Dim form As Main = OpenMain()
        form.txtWebConfig.Text = "/srv/site/web.config"
        form.chkWebConfig.Checked = True
        Click(form, form.barFileExit)
        ' DoEvents runs the queued close, so the form is disposed before the check.
        Application.DoEvents()
        Assert.True(form.IsDisposed)
        My.Settings.Reload()
        Assert.Equal("/srv/site/web.config", My.Settings.DefaultWebConfigPath)
    End Sub
End Class
