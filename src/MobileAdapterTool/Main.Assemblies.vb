' Lets the user load a control assembly and an adapter assembly, list each one's namespaces in its
' own combo box, and build two text snippets from the chosen entries. The two load steps each call
' LoadAssemblyNamespaces through ShowAssemblyName, which puts the assembly's full display name
' into a label and enables the next step's buttons. CombineEntries reads those labels, combo boxes
' and class boxes to fill Compat and Safe, optionally colours them, and enables copying.
' ResetAllControls returns the form to its starting state. Every catch reports through
' BuildErrorMessage into StatusItem, so failures appear in the status bar rather than as
' exceptions.
Imports System.Reflection
Imports System.Text
Imports DevExpress.XtraEditors
Imports Licensing

Namespace MobileAdapterTool
Partial Public Class Main
    Inherits XtraForm

    Private Sub ClearNamespaceLists()
        Try
            cboControl.Items.Clear()
            cboMobile.Items.Clear()
        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(8287))
        End Try
    End Sub

    ''' <summary>
    ''' toLoad is compared with two table strings to pick which combo box to fill; any other value
    ''' fills neither and returns an empty name. Cancelling the dialog also returns an empty string.
    ''' Only ReflectionTypeLoadException is caught here, so other load errors reach the caller's
    ''' handler.
    ''' </summary>
    Private Function LoadAssemblyNamespaces(ByVal toLoad As String) As String

        Dim dialog As OpenFileDialog = New OpenFileDialog
        dialog.Title = StringTable.GetString(8306)
        dialog.Filter = StringTable.GetString(8331)

        ' LastPath is written only after a successful load, so with UseDefaultPath off the dialog
        ' opens in the folder of the last assembly that loaded.
        If (My.Settings.UseDefaultPath) Then
            dialog.InitialDirectory = My.Settings.DefaultPath
        Else
            dialog.InitialDirectory = My.Settings.LastPath
        End If

        Try
            If (dialog.ShowDialog = System.Windows.Forms.DialogResult.OK) Then

                ' Because the load happens before the list is cleared, a file that cannot be
                ' loaded leaves the previous namespaces in the combo box.
                Dim asm As Assembly = Assembly.LoadFrom(dialog.FileName)

                Dim sbasmfullname As New StringBuilder()

                ' AssemblyName.ToString gives the full display name (name, version, culture and
                ' public key token), which later goes into the generated text.
                Dim asmKeyName As AssemblyName = asm.GetName()

                If toLoad = StringTable.GetString(8368) Then


                    sbasmfullname.Append(asmKeyName.ToString())

                    cboControl.Items.Clear()

                ElseIf toLoad = StringTable.GetString(8383) Then


                    sbasmfullname.Append(asmKeyName.ToString())



                    txtMobilePath.Text = dialog.FileName

                    cboMobile.Items.Clear()

                End If

                ' GetTypes throws ReflectionTypeLoadException when some types cannot be loaded;
                ' that case is handled by the catch below.
                Dim types As Type() = asm.GetTypes()

                For Each t As Type In types
                    Dim ns As String = t.Namespace
                    ' Types in the global namespace have a Nothing namespace and are skipped.
                    If ns Is Nothing Then Continue For
                    If toLoad = StringTable.GetString(8368) Then
                        ' The Contains check keeps each namespace once, in the order its first
                        ' type appears.
                        If Not cboControl.Items.Contains(ns) Then
                            ' The namespace is upper-cased before the check, so the excluded text
                            ' is matched against the upper-case form.
                            If Not ns.ToUpper.Contains(StringTable.GetString(8396)) Then
                                cboControl.Items.Add(ns)
                            End If
                        End If
                    ElseIf toLoad = StringTable.GetString(8383) Then
                        If Not cboMobile.Items.Contains(ns) Then
                            If Not ns.ToUpper.Contains(StringTable.GetString(8396)) Then
                                cboMobile.Items.Add(ns)
                                txtMobilePath.Text = dialog.FileName
                            End If
                        End If
                    End If

                Next

                My.Settings.LastPath = System.IO.Path.GetDirectoryName(dialog.FileName)
                My.Settings.Save()

                Return sbasmfullname.ToString()

            End If

        Catch typeEx As ReflectionTypeLoadException

            ' All loader exceptions are joined into one message box. Control then falls through to
            ' the empty return, so the label is cleared.
            Dim sb As New StringBuilder
            For Each loaderEx As Exception In typeEx.LoaderExceptions
                sb.Append(loaderEx.ToString())
            Next
            MessageBox.Show(sb.ToString())

            StatusItem.Caption = BuildErrorMessage(typeEx, StringTable.GetString(8401))
        End Try

        Return ""

    End Function

    ''' <summary>
    ''' Each byte is formatted with the same table format string and the pieces are concatenated, so
    ''' an 8-byte token gives 8 pieces and an empty array gives an empty string. A Nothing array
    ''' throws inside the Try, which leaves the result empty and sets the status.
    ''' </summary>
    Private Function FormatByteArray(ByVal byteArray As Byte()) As String
        Dim i As Integer
        Dim sB As String = String.Empty
        i = 0
        Dim s As String = ""
        Try
            While i < byteArray.Length
                sB += String.Format(StringTable.GetString(8416), _
                    byteArray(i))
                i += 1
            End While
            s = sB
        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(8427))
        End Try
        Return s
    End Function

    ''' <summary>
    ''' The label receives the full display name, which CombineEntries later writes into the
    ''' generated text.
    ''' </summary>
    Private Sub ShowAssemblyName(ByVal label As LabelControl, ByVal toLoad As String)
        Try
            ' A non-ReflectionTypeLoadException from the load, such as a bad image, lands here and
            ' leaves the label's old text unchanged.
            label.Text = LoadAssemblyNamespaces(toLoad)
        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(8444))
        End Try
    End Sub

#Region "enable or disable"

    Private Sub OnControlDllClick(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs)

        LoadControlAssembly()

    End Sub


    ''' <summary>
    ''' into_method is the label that names the failing step; it is placed between the exception
    ''' message and the closing table string.
    ''' </summary>
    Private Function BuildErrorMessage(ByVal ex As Exception, _
        ByVal into_method As String) As String
        Return StringTable.GetString(8461) + _
            ex.Message + _
            StringTable.GetString(8508) + _
            into_method + _
            StringTable.GetString(8513)

    End Function

    ''' <summary>
    ''' Step one. The buttons and group boxes are enabled even when the dialog is cancelled, because
    ''' cancelling returns an empty name without throwing.
    ''' </summary>
    Private Sub LoadControlAssembly()
        Try

            ShowAssemblyName(lblCtrl, StringTable.GetString(8368))


            barBtnGetMobile.Enabled = True
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True


        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(8516))
        End Try
    End Sub
    ''' <summary>
    ''' Step two: the combine button is only enabled from here. CombineEntries then enables
    ''' the copy button.
    ''' </summary>
    Private Sub LoadAdapterAssembly()
        Try

            ShowAssemblyName(lblMobile, StringTable.GetString(8383))

            barBtnCombine.Enabled = True


        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(8537))
        End Try
    End Sub


    Private Sub OnAdapterDllClick(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs)
        LoadAdapterAssembly()
    End Sub

    Private Sub OnResetClick(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs)
        ResetAllControls()
    End Sub

    ''' <summary>
    ''' Disables every step button again, so the user must reload the control assembly before the
    ''' adapter and combine steps are usable.
    ''' </summary>
    Private Sub ResetAllControls()
        Try
            barBtnGetMobile.Enabled = False
            barBtnCombine.Enabled = False
            barBtnCopy.Enabled = False
            GroupBox1.Enabled = False
            GroupBox2.Enabled = False
            lblCtrl.Text = ""
            lblMobile.Text = ""
            ClearNamespaceLists()
            StatusItem.Caption = ""
            Compat.Text = ""
            Safe.Text = ""
            cboControl.Items.Clear()
            cboMobile.Items.Clear()
            txtControlClass.Text = ""
            txtMobileClass.Text = ""
            txtMobilePath.Text = ""
        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(8556))
        End Try
    End Sub

    ''' <summary>
    ''' This dialog does not use or update the saved paths; it only shows the chosen assembly's
    ''' public key token.
    ''' </summary>
    Private Sub ShowPublicKeyToken(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) Handles PublicKeyTokenButton.ItemClick

        Dim dialog As New OpenFileDialog
        dialog.Title = StringTable.GetString(8306)
        dialog.Filter = StringTable.GetString(8331)

        Try
            If (dialog.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
                Dim asm As Assembly = Assembly.LoadFrom(dialog.FileName)

                Dim bytes() As Byte = asm.GetName().GetPublicKeyToken()
                MessageBox.Show(FormatByteArray(bytes))
            End If
        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(8573))
        End Try
    End Sub

    ''' <summary>
    ''' An edit to either path box refreshes the status caption.
    ''' </summary>
    Private Sub OnPathChanged(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) Handles txtCompatBrowser.EditValueChanged, txtWebConfig.EditValueChanged
        UpdateStatusCaption()
    End Sub

#End Region

#Region "Dialog Launchers"

    Private Sub OnCombineClick(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs)
        CombineEntries()
    End Sub

    ''' <summary>
    ''' Needs a namespace selected in both combo boxes. The labels must also hold display names
    ''' without the checked table text, otherwise only the status is set and nothing is generated.
    ''' </summary>
    Private Sub CombineEntries()
        If cboControl.Text = "" Or cboMobile.Text = "" Then

            StatusItem.Caption = StringTable.GetString(8620)
            Return

        End If

        ' IndexOf returns -1 when the text is absent, and a match at index 0 is not counted,
        ' because only positions above 0 stop the method.
        If lblCtrl.Text.IndexOf(StringTable.GetString(8760)) > 0 Or lblMobile.Text.IndexOf(StringTable.GetString(8760)) > 0 Then
            StatusItem.Caption = StringTable.GetString(8799)
            Return

        End If
        Try

            ' Each line is built from the namespace, an optional class name prefixed by table
            ' string 585 when the class box is not empty, and the label's display name closed by a
            ' double quote.
            Compat.Text = _
                StringTable.GetString(8890) + _
                cboControl.Text & _
                IIf(txtControlClass.Text <> "", StringTable.GetString(585) + txtControlClass.Text, "") & _
                 StringTable.GetString(8939) & lblCtrl.Text & """"c & _
                 StringTable.GetString(8944)

            Compat.Text += _
                 StringTable.GetString(8947) + _
                 cboMobile.Text & _
                 IIf(txtMobileClass.Text <> "", StringTable.GetString(585) + txtMobileClass.Text, "") & _
                 StringTable.GetString(8939) & lblMobile.Text & """"c & _
                 StringTable.GetString(8980)


            ' Safe uses only the adapter side: its display name and selected namespace.
            Safe.Text = _
            StringTable.GetString(8987) + lblMobile.Text + StringTable.GetString(9034) + cboMobile.Text + _
            StringTable.GetString(9061)


            ' Find returns -1 when the text is missing, and a negative SelectionStart throws
            ' ArgumentOutOfRangeException. In that case the catch runs and the copy button stays
            ' disabled.
            If My.Settings.doColorCode = True Then

                ' ForeColor sets the whole box to blue first; the selection colours below then
                ' override single matches.
                Compat.SelectionStart = 0
                Compat.ForeColor = Color.Blue

                Compat.SelectionStart = Compat.Find(StringTable.GetString(9172))
                Compat.SelectionColor = Color.Blue

                Compat.SelectionStart = Compat.Find(StringTable.GetString(9175))
                Compat.SelectionColor = Color.Brown

                ChangeColor(Compat, Color.Red, StringTable.GetString(9190))
                ChangeColor(Compat, Color.Blue, StringTable.GetString(9213))
                ChangeColor(Compat, Color.Red, StringTable.GetString(9216))
                ' Searching starts at the match found on the line above, so this colours the first
                ' occurrence at or after that position rather than the first in the text.
                ChangeColor(Compat, Color.Blue, StringTable.GetString(9213), Compat.SelectionStart)

                Safe.SelectionStart = 0
                Safe.ForeColor = Color.Blue


                ChangeColor(Safe, Color.Blue, StringTable.GetString(9172))
                ChangeColor(Safe, Color.Red, StringTable.GetString(9239))
                ChangeColor(Safe, Color.Red, StringTable.GetString(9256))
                ChangeColor(Safe, Color.Red, StringTable.GetString(9275))
                Safe.SelectionStart = Safe.Find(StringTable.GetString(9292))
                ChangeColor(Safe, Color.Red, StringTable.GetString(9295))
                ChangeColor(Safe, Color.Red, StringTable.GetString(9306))
                ChangeColor(Safe, Color.Brown, StringTable.GetString(9341))


            End If


            ' The copy button only becomes usable once the text has been built without an
            ' exception.
            barBtnCopy.Enabled = True

        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(9364))
        End Try
    End Sub

    ''' <summary>
    ''' Find selects the first match of txt from start on and SelectionColor colors that
    ''' selection, so each call colors only one occurrence.
    ''' </summary>
    Protected Sub ChangeColor(ByVal rtf As RichTextBox, ByVal col As Color, ByVal txt As String, Optional ByVal start As Integer = 0)
        ' RichTextBoxFinds.None searches case-insensitively and matches inside words.
        rtf.SelectionStart = rtf.Find(txt, start, RichTextBoxFinds.None)
        rtf.SelectionColor = col
    End Sub

    Private Sub OnCopyClick(ByVal sender As System.Object, _
              ByVal e As System.EventArgs)
        CopyFocusedText()
    End Sub


    Private Sub OnExitClick(ByVal sender As System.Object, _
              ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    Private Sub OnOptionsClick(ByVal sender As System.Object, _
              ByVal e As System.EventArgs)
        ' Opens the settings form's default instance modally; doColorCode, UseDefaultPath and
        ' DefaultPath are read from My.Settings at their next use.
        My.Forms.Settings.ShowDialog()
    End Sub

    Private Sub OnChooseClick(ByVal sender As System.Object, _
              ByVal e As System.EventArgs)
        Dim item As ToolStripMenuItem = ChooseToolStripMenuItem
    End Sub

    Private Sub OnFocusedCopyClick(ByVal sender As System.Object, _
              ByVal e As System.EventArgs) Handles barBtnCopy.ItemClick, tsmiCopy.Click
        CopyFocusedText()
    End Sub

    ''' <summary>
    ''' Focus tries to give the box input focus and returns whether it succeeded, so Compat is tried
    ''' first and Safe is used only when Compat cannot take focus.
    ''' </summary>
    Private Sub CopyFocusedText()
        Try
            If Compat.Focus = True Then
                CopyText(Compat)
                Return
            ElseIf Safe.Focus = True Then
                CopyText(Safe)
            End If
        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(9383))
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same focus order as CopyFocusedText, with Compat tried before Safe.
    ''' </summary>
    Private Sub CutFocusedText()
        Try
            If Compat.Focus = True Then
                CutText(Compat)
                Return
            ElseIf Safe.Focus = True Then
                CutText(Safe)
            End If
        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, StringTable.GetString(9396))
        End Try
    End Sub

#End Region


End Class
End Namespace
