' Connects the main form's menu, toolbar and button events to clipboard actions on the two text
' boxes, assembly loading, combining, reset, dialogs, insertion into files and install or removal
' in the global assembly cache. Many handlers are one-line forwards, and a toolbar button and a
' menu item often reach the same routine. Handlers that catch errors write a single message to
' StatusItem.Caption through BuildErrorMessage. Helpers such as InsertIntoFile, WriteFile and
' InstallInGac wrap the error and rethrow it to the handler. Inserting into a file takes three
' steps: a browse handler stores the path and enables a checkbox, and checking that box enables
' the matching insert button.
Imports System.IO
Imports DevExpress.XtraBars
Imports Licensing

Namespace MobileAdapterTool
    Partial Class Main
        Inherits DevExpress.XtraEditors.XtraForm

        ''' <summary>
        ''' Copies the whole text of the box, not just the selection. Clipboard.SetText throws on an
        ''' empty string, so an empty box ends in the catch with an error status. For an
        ''' unrecognised box, FormatControlName returns an empty name, so nothing appears between
        ''' the two table strings in the caption.
        ''' </summary>
        Private Sub CopyText(ByVal box As System.Windows.Forms.RichTextBox)
            Try
                Clipboard.SetText(box.Text)
                StatusItem.Caption = StringTable.GetString(9407) & FormatControlName(box.Name) & StringTable.GetString(9426)
            Catch ex As Exception
                StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(9453))
            End Try
        End Sub

        ''' <summary>
        ''' SelectAll comes first, so Cut removes the entire content rather than whatever happened
        ''' to be selected.
        ''' </summary>
        Private Sub CutText(ByVal box As System.Windows.Forms.RichTextBox)
            Try
                box.SelectAll()
                box.Cut()
                StatusItem.Caption = StringTable.GetString(9407) & FormatControlName(box.Name) & StringTable.GetString(9484)
            Catch ex As Exception
                StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(9493))
            End Try
        End Sub

        ''' <summary>
        ''' Turns a control name into display text by comparing it with two table strings. Any other
        ''' name gives an empty string, and so does the catch, so callers never receive Nothing.
        ''' </summary>
        Private Function FormatControlName(ByVal controlName As String) As String
            Dim result As String = ""
            Try
                If controlName = StringTable.GetString(7636) Then
                    result = StringTable.GetString(7609)
                ElseIf controlName = StringTable.GetString(7583) Then
                    result = StringTable.GetString(9508)
                End If
                Return result
            Catch ex As Exception
                result = ""
                Return result
            End Try
        End Function

        ''' <summary>
        ''' The copy must run before the clear, or the clipboard would get an empty string. With no
        ''' Try, any exception goes to the caller, and an empty box throws in SetText before
        ''' anything is cleared.
        ''' </summary>
        Private Sub CopyAndClearText(ByVal box As System.Windows.Forms.RichTextBox)
            Clipboard.SetText(box.Text)
            box.Text = ""
        End Sub

        ''' <summary>
        ''' Focus here is the Control.Focus method, which tries to move focus to the box and returns
        ''' whether it succeeded. So Compat is tried first, and Safe is used only when Compat cannot
        ''' take focus.
        ''' </summary>
        Private Sub OnPasteClick(ByVal sender As Object, ByVal e As EventArgs) Handles tsmiPaste.Click
            If Compat.Focus = True Then
                PasteText(Compat)
            ElseIf Safe.Focus = True Then
                PasteText(Safe)
            End If
        End Sub

        ''' <summary>
        ''' Replaces the whole content instead of inserting at the caret. Clipboard.GetText returns
        ''' an empty string when the clipboard holds no text, which clears the box.
        ''' </summary>
        Private Sub PasteText(ByVal box As System.Windows.Forms.RichTextBox)
            box.Text = Clipboard.GetText()
        End Sub

        ''' <summary>
        ''' The toolbar buttons and the matching File and Edit menu items call the same routines, so
        ''' a change to a routine affects both entry points.
        ''' </summary>
        Private Sub OnGetControlItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barBtnGetControl.ItemClick
            LoadControlAssembly()
        End Sub

        Private Sub OnGetMobileItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barBtnGetMobile.ItemClick
            LoadAdapterAssembly()
        End Sub

        Private Sub OnCombineItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barBtnCombine.ItemClick
            CombineEntries()
        End Sub

        Private Sub OnFileChooseControlItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barFileChooseControl.ItemClick
            LoadControlAssembly()
        End Sub

        Private Sub OnFileChooseAdapterItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barFileChooseAdapter.ItemClick
            LoadAdapterAssembly()
        End Sub

        Private Sub OnEditCombineItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barEditCombine.ItemClick
            CombineEntries()
        End Sub

        Private Sub OnResetItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barBtnReset.ItemClick
            ResetAllControls()
        End Sub

        Private Sub OnEditResetItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barEditReset.ItemClick
            ResetAllControls()
        End Sub

        Private Sub OnEditCopyItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barEditCopy.ItemClick
            CopyFocusedText()
        End Sub

        ''' <summary>
        ''' Unlike the Options handler, this one has no Handles clause, so it runs only if it is
        ''' attached with AddHandler.
        ''' </summary>
        Private Sub OnSettingsItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)
            My.Forms.Settings.ShowDialog()
        End Sub

        Private Sub OnExitItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barFileExit.ItemClick
            Application.Exit()
        End Sub

        Private Sub OnOptionsItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barFileOptions.ItemClick
            My.Forms.Settings.ShowDialog()
        End Sub

        Private Sub OnAboutItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barHelpAbout.ItemClick
            My.Forms.AboutBox1.ShowDialog()
        End Sub

        ''' <summary>
        ''' GetLicense runs outside the Try, so its exceptions reach the caller. When no license
        ''' comes back, TopMost is turned off so the message box is not hidden behind the form, and
        ''' the trial record is read.
        ''' </summary>
        Private Sub ValidateLicense()
            Dim license As EncryptedLicense
            Dim provider As New EncryptedLicenseProvider()
            license = provider.GetLicense(StringTable.GetString(899), ActivationFlags.Default)
            Dim details As LicenseDetails
            Dim status As TrialStatus
            Try
                If license Is Nothing Then
                    Me.TopMost = False
                    details = New LicenseDetails()
                    status = New TrialStatus(StringTable.GetString(588))
                    ' Or evaluates both operands. With DaysUsed at 11, the message shows 10 as the
                    ' limit and 11 as the days used. With 3 days used and no expiry, the Else
                    ' branch calls Application.Exit instead.
                    If status.DaysUsed > 10 Or status.IsExpired Then
                        MessageBox.Show(StringTable.GetString(9537) & CStr(10) & StringTable.GetString(9761) & CStr(status.DaysUsed) & StringTable.GetString(9774))
                    Else
                        Application.Exit()
                    End If
                End If
                ' Close runs after either trial branch, and also when a license was found.
                Me.Close()
            Catch ex As Exception
                StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(9811))
            End Try
        End Sub

        ''' <summary>
        ''' The table string is appended straight to StartupPath, with no separator added.
        ''' </summary>
        Private Sub OnHelpItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnHelp.ItemClick, barStatusHelp.ItemClick
            Help.ShowHelp(Me.Parent, Application.StartupPath & StringTable.GetString(9838))
        End Sub

        Private Sub OnCutClick(ByVal sender As Object, ByVal e As EventArgs) Handles tsmiCut.Click
            CutFocusedText()
        End Sub

        ''' <summary>
        ''' _licenseChecked ends True only when _license is set. Every path without a license leaves
        ''' it False, whatever the trial status says.
        ''' </summary>
        Private Sub UpdateLicenseState()
            If _license Is Nothing Then
                _licenseChecked = False
                Dim status As New TrialStatus(StringTable.GetString(588))
                If status.DaysUsed > 10 Or status.IsExpired Then
                    _licenseChecked = False
                Else
                    _licenseChecked = False
                End If
            Else
                _licenseChecked = True
            End If
        End Sub

        Private Sub OnPlaceholderEvent(ByVal sender As Object, ByVal e As EventArgs)
        End Sub

        ''' <summary>
        ''' The dialog opens at My.Settings.DefaultPath. Only OK stores the path and enables the
        ''' checkbox, and that checkbox gates the insert button through OnCompatBrowserCheckChanged.
        ''' Cancel leaves the earlier path and checkbox state as they were.
        ''' </summary>
        Private Sub OnBrowseCompatBrowserClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnCompatBrowser.Click
            Dim dialog As New OpenFileDialog()
            Try
                dialog.Filter = StringTable.GetString(9887)
                dialog.Title = StringTable.GetString(9956)
                dialog.InitialDirectory = My.Settings.DefaultPath
                If dialog.ShowDialog() = DialogResult.OK Then
                    txtCompatBrowser.Text = dialog.FileName
                    chkCompatBrowser.Enabled = True
                End If
            Catch ex As Exception
                StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(10017))
            End Try
        End Sub

        ''' <summary>
        ''' Mirrors the compat browser handler, but feeds txtWebConfig and its checkbox, which in
        ''' turn gate inserting the Safe box text.
        ''' </summary>
        Private Sub OnBrowseWebConfigClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnWebConfig.Click
            Dim dialog As New OpenFileDialog()
            Try
                dialog.Filter = StringTable.GetString(10066)
                dialog.Title = StringTable.GetString(10129)
                dialog.InitialDirectory = My.Settings.DefaultPath
                If dialog.ShowDialog() = DialogResult.OK Then
                    txtWebConfig.Text = dialog.FileName
                    chkWebConfig.Enabled = True
                End If
            Catch ex As Exception
                StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(10182))
            End Try
        End Sub

        ''' <summary>
        ''' A blank or whitespace-only box stops here, before the file is opened. The target path
        ''' itself is not checked, so an empty path fails inside InsertIntoFile and is reported by
        ''' the catch.
        ''' </summary>
        Private Sub OnInsertCompatBrowserClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnInsertCompatBrowser.Click
            If Compat.Text.Trim() = "" Then
                StatusItem.Caption = StringTable.GetString(10219)
                Return
            End If
            Try
                InsertIntoFile(txtCompatBrowser.Text, Compat.Text, StringTable.GetString(10310))
                StatusItem.Caption = StringTable.GetString(10347)
            Catch ex As Exception
                StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(10428))
            End Try
        End Sub

        ''' <summary>
        ''' Shares the blank-text message with the compat insert, but uses its own marker, success
        ''' and error strings.
        ''' </summary>
        Private Sub OnInsertWebConfigClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnInsertWebConfig.Click
            If Safe.Text.Trim() = "" Then
                StatusItem.Caption = StringTable.GetString(10219)
                Return
            End If
            Try
                InsertIntoFile(txtWebConfig.Text, Safe.Text, StringTable.GetString(10485))
                StatusItem.Caption = StringTable.GetString(10516)
            Catch ex As Exception
                StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(10589))
            End Try
        End Sub

        ''' <summary>
        ''' Reads the whole file and closes the reader before WriteFile reopens the same path. Left
        ''' open, the reader would hold the file and the write would fail. For example, if the
        ''' marker first appears at index 120, the wrapped block starts at index 120 and the marker
        ''' moves right by the block's length.
        ''' </summary>
        Private Sub InsertIntoFile(ByVal filePath As String, ByVal insertText As String, ByVal marker As String)
            Try
                Dim position As Long
                Dim reader As StreamReader = IO.File.OpenText(filePath)
                Dim content As String = reader.ReadToEnd()
                reader.Close()
                position = content.IndexOf(marker)
                ' The wrapper strings from the table go on both sides of the pasted text, and the
                ' block lands immediately before the first occurrence of the marker, so the marker
                ' stays in the file after the new block. If the marker is absent, IndexOf gives
                ' -1, Insert throws, and the catch below passes it on before WriteFile runs, leaving
                ' the file unchanged.
                content = content.Insert(CInt(position), StringTable.GetString(10638) & insertText & StringTable.GetString(10643))
                WriteFile(filePath, content)
            Catch ex As Exception
                ' The wrapped message keeps the original as InnerException. The calling handler
                ' then passes it through BuildErrorMessage again, adding a second layer.
                Throw New Exception(BuildErrorMessage(ex, StringTable.GetString(10650)), ex)
            End Try
        End Sub

        ''' <summary>
        ''' The StreamWriter(path) constructor truncates and overwrites the file and writes UTF-8,
        ''' whatever encoding the file had before.
        ''' </summary>
        Private Sub WriteFile(ByVal filePath As String, ByVal content As String)
            Try
                Dim writer As New StreamWriter(filePath)
                writer.Write(content)
                writer.Close()
            Catch ex As Exception
                Throw New Exception(BuildErrorMessage(ex, StringTable.GetString(10687)), ex)
            End Try
        End Sub

        Private Sub OnNoOpEvent(ByVal sender As Object, ByVal e As EventArgs)
        End Sub

        ''' <summary>
        ''' The checkbox directly drives the insert button, so unchecking it disables insertion
        ''' again.
        ''' </summary>
        Private Sub OnCompatBrowserCheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkCompatBrowser.CheckedChanged
            btnInsertCompatBrowser.Enabled = chkCompatBrowser.Checked
        End Sub

        Private Sub OnWebConfigCheckChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkWebConfig.CheckedChanged
            btnInsertWebConfig.Enabled = chkWebConfig.Checked
        End Sub

        ''' <summary>
        ''' Or evaluates both settings. Install then uses Publish.GacInstall, so sGacUtilPath and
        ''' UseGacUtil act only as a gate here. For a path ending in Foo.Mobile.dll, the status
        ''' shows Foo.Mobile.
        ''' </summary>
        Private Sub OnInstallGacClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnInstall.Click
            If txtMobilePath.Text.Trim() = "" Then
                StatusItem.Caption = StringTable.GetString(10710)
                Return
            End If
            If My.Settings.sGacUtilPath.Trim() = "" Or Not My.Settings.UseGacUtil Then
                StatusItem.Caption = StringTable.GetString(10787)
                Return
            End If
            Try
                InstallInGac(txtMobilePath.Text)
                StatusItem.Caption = StringTable.GetString(10969) & Path.GetFileNameWithoutExtension(txtMobilePath.Text) & StringTable.GetString(10978)
            Catch ex As Exception
                StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(11073))
            End Try
        End Sub

        ''' <summary>
        ''' Uses the same two guards and messages as install, so both buttons refuse under the same
        ''' settings.
        ''' </summary>
        Private Sub OnUninstallGacClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnUnInstall.Click
            If txtMobilePath.Text.Trim() = "" Then
                StatusItem.Caption = StringTable.GetString(10710)
                Return
            End If
            If My.Settings.sGacUtilPath.Trim() = "" Or Not My.Settings.UseGacUtil Then
                StatusItem.Caption = StringTable.GetString(10787)
                Return
            End If
            Try
                UnInstallInGac(txtMobilePath.Text)
                StatusItem.Caption = StringTable.GetString(10969) & Path.GetFileNameWithoutExtension(txtMobilePath.Text) & StringTable.GetString(11106)
            Catch ex As Exception
                StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(11207))
            End Try
        End Sub

        ''' <summary>
        ''' Changes btnInstall only when GAC use is configured; otherwise the button keeps its
        ''' state. The test has no Trim, so a whitespace-only path enables the button, and the click
        ''' handler then rejects it.
        ''' </summary>
        Private Sub UpdateGacButtonState(ByVal sender As Object, ByVal e As EventArgs) Handles txtMobilePath.EditValueChanged
            If My.Settings.UseGacUtil And Not (My.Settings.sGacUtilPath.Trim() = "") Then
                If txtMobilePath.Text <> "" Then
                    btnInstall.Enabled = True
                Else
                    btnInstall.Enabled = False
                End If
            End If
        End Sub

        ''' <summary>
        ''' Creates a new tips form on each click rather than reusing a My.Forms default instance.
        ''' </summary>
        Private Sub OnTipsItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles barHelpTips.ItemClick
            Dim tips As New frmTipsNew()
            tips.ShowDialog()
        End Sub

        Public Sub UnInstallInGac(ByVal AssemblyPath As String)
            ' Removal goes through Publish.GacRemove; a failure reaches the caller's handler.
            Dim publisher As New System.EnterpriseServices.Internal.Publish()
            publisher.GacRemove(AssemblyPath)
        End Sub

        ''' <summary>
        ''' Wraps the failure with a table message and keeps the original as InnerException, unlike
        ''' UnInstallInGac, which lets it pass through unchanged.
        ''' </summary>
        Public Sub InstallInGac(ByVal AssemblyPath As String)
            Try
                Dim publisher As New System.EnterpriseServices.Internal.Publish()
                publisher.GacInstall(AssemblyPath)
            Catch ex As Exception
                Throw New Exception(BuildErrorMessage(ex, StringTable.GetString(11244)), ex)
            End Try
        End Sub
    End Class
End Namespace
