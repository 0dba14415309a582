Namespace MobileAdapterTool
Public Class Settings

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        With My.Settings
            .ShowSplashScreen = SplashScreenCheck.Checked
            .UseDefaultPath = UseDefaultPathCheck.Checked
            ' With the option off, the stored default path is kept unchanged.
            If .UseDefaultPath = True Then
                .DefaultPath = DefaultPathText.Text
            End If

            'we'll save the color preference in the settings
            .doColorCode = ColorsCheckBox.Checked

            'save the option if they want to use GacUtil2 at startup
            If GacUtilCheck.Checked = True Then
                .UseGacUtil = True
            Else
                .UseGacUtil = False
            End If
            .sGacUtilPath = GacUtilText.Text
            .Save()

            ' The run command is enabled only when a path is stored and the option is on.
            If .sGacUtilPath <> "" And .UseGacUtil = True Then
                Main.btnInstall.Enabled = True
            Else
                Main.btnInstall.Enabled = False
            End If

        End With

        ' No DialogResult is set, so a caller using ShowDialog sees Cancel here even after the
        ' settings were saved.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub Settings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim sDfltPth As String = My.Settings.DefaultPath

        SplashScreenCheck.Checked = My.Settings.ShowSplashScreen
        UseDefaultPathCheck.Checked = My.Settings.UseDefaultPath

        DefaultPathText.ToolTipTitle = "Default Path"
        DefaultPathText.ToolTip = sDfltPth
        DefaultPathText.Text = sDfltPth


        'we'll store the color coding in the settings because it'll persist after restarts and 
        'we won't have to worry about the preference resetting!
        ColorsCheckBox.Checked = My.Settings.doColorCode

        GacUtilCheck.Checked = My.Settings.UseGacUtil
        ' The stored path shows with the option off too, so OK keeps it.
        GacUtilText.Text = My.Settings.sGacUtilPath

        'Hide/show default path
        Me.CheckDefaultPath()
    End Sub

    Private Sub btnGetDefaultPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowsePathButton.Click

        Dim myFolderBrowser As New FolderBrowserDialog
        If myFolderBrowser.ShowDialog() = DialogResult.OK Then
            DefaultPathText.Text = myFolderBrowser.SelectedPath
        End If

    End Sub

    Private Sub chkUseDefaultPath_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseDefaultPathCheck.CheckedChanged
        Me.CheckDefaultPath()
    End Sub

    Private Sub chkUseDefaultPath_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseDefaultPathCheck.Click
        Me.CheckDefaultPath()

    End Sub

    ''' <summary>
    ''' The path box and browse button show only while the option is checked; safe to call
    ''' repeatedly, as both the click and checked events do.
    ''' </summary>
    Sub CheckDefaultPath()
        If UseDefaultPathCheck.Checked = True Then
            DefaultPathText.Visible = True
            BrowsePathButton.Visible = True
        Else
            DefaultPathText.Visible = False
            BrowsePathButton.Visible = False
        End If
    End Sub

    Private Sub OptionsGroup_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles OptionsGroup.Paint

    End Sub

    Private Sub btnFindGacUtil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindGacUtilButton.Click
        Dim findGacUtil As New OpenFileDialog

        findGacUtil.Title = "Locate GacUtil2.exe"
        findGacUtil.Filter = "Install Batch File (*.bat)|*.bat"
        If findGacUtil.ShowDialog() = DialogResult.OK Then

            ' Only the folder of the chosen batch file is kept, not the file name.
            GacUtilText.Text = System.IO.Path.GetDirectoryName(findGacUtil.FileName)
        End If
    End Sub
End Class
End Namespace
