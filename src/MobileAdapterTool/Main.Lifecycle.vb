' Handles the form's startup and shutdown. On load it checks the license to decide on the splash
' screen, clears the namespace lists, shows the form, and restores the two saved paths and their
' checkboxes from My.Settings. It may also open the tips window. On close it writes the
' compat-browser and web-config paths back to My.Settings when their boxes are checked. Errors in
' these steps are shown on the status bar item instead of being thrown.
Option Strict On
Imports System.IO
Imports System.Drawing.Text
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports System.Windows.Forms


Namespace MobileAdapterTool
Partial Public Class Main
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MainBar As DevExpress.XtraBars.Bar
    Friend WithEvents StatusItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents PathLabelControl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PublicKeyTokenButton As DevExpress.XtraBars.BarButtonItem

    Private Sub SaveDefaultPaths(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            If chkCompatBrowser.Checked = True Then
                If txtCompatBrowser.Text <> "" Then
                    ' A path is stored only when it differs from the stored value, so an unchanged
                    ' path leaves the setting as it was.
                    If txtCompatBrowser.Text <> My.Settings.DefaultCompatBrowserPath.ToString Then
                        My.Settings.DefaultCompatBrowserPath = txtCompatBrowser.Text
                        My.Settings.SaveCompatBrowserPath = True
                    End If
                Else
                    ' When the box is checked but the text is empty, the stored path falls back to
                    ' DefaultPath and the box is cleared, so the flag written below ends up False.
                    My.Settings.DefaultCompatBrowserPath = My.Settings.DefaultPath
                    chkCompatBrowser.Checked = False
                    My.Settings.SaveCompatBrowserPath = False
                End If
            End If
            If chkWebConfig.Checked = True Then
                If txtWebConfig.Text <> "" Then
                    If txtWebConfig.Text <> My.Settings.DefaultWebConfigPath.ToString Then
                        My.Settings.DefaultWebConfigPath = txtWebConfig.Text
                        My.Settings.SaveWebConfigPath = True
                    End If
                Else
                    My.Settings.DefaultWebConfigPath = My.Settings.DefaultPath
                    My.Settings.SaveWebConfigPath = False
                End If
            End If
            ' These assignments replace the flags set in the branches above, so each saved flag
            ' matches its checkbox as it stands at this point.
            My.Settings.SaveCompatBrowserPath = chkCompatBrowser.Checked
            My.Settings.SaveWebConfigPath = chkWebConfig.Checked
            ' Settings are written to disk now when at least one box is checked. Otherwise the
            ' values assigned above are saved with the other settings when the program ends.
            If chkCompatBrowser.Checked = True Or chkWebConfig.Checked = True Then
                My.Settings.Save()
            End If
        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, "Application closing")
        End Try
    End Sub

    Private Sub OnMainLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            UpdateLicenseState()
            ' After a license check the splash screen depends on the ShowSplashScreen setting;
            ' otherwise it is always shown.
            If _licenseChecked = True Then
                If My.Settings.ShowSplashScreen = True Then
                    SplashScreen1.Show()
                End If
            Else
                SplashScreen1.Show()
            End If

            ClearNamespaceLists()

            Me.Visible = True 'Show the form so we can see things going on in the background
            SettingsLoad()
            If My.Settings.ShowAtStartup = True Then
                Dim NewfrmTips As New frmTipsNew
                NewfrmTips.Show()
            End If

        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, "Loading application")
        End Try
    End Sub

    Protected Sub SettingsLoad()

        Try
            With My.Settings
                ' An empty stored path leaves the text box as it is rather than blanking it.
                If .DefaultCompatBrowserPath <> "" Then txtCompatBrowser.Text = My.Settings.DefaultCompatBrowserPath
                If .DefaultWebConfigPath <> "" Then txtWebConfig.Text = My.Settings.DefaultWebConfigPath
                chkCompatBrowser.Checked = .SaveCompatBrowserPath
                chkWebConfig.Checked = .SaveWebConfigPath

                ' Each insert button starts enabled only when its save box was restored as
                ' checked.
                btnInsertCompatBrowser.Enabled = chkCompatBrowser.Checked
                btnInsertWebConfig.Enabled = chkWebConfig.Checked

            End With
        Catch ex As Exception
            StatusItem.Caption = BuildErrorMessage(ex, "Setting configuration values from config file")
        End Try

    End Sub

#Region "Some menu click handlers"

    Public Shared Sub ShowHelp(ByVal parent As System.Windows.Forms.Control, ByVal url As String)

        Exit Sub

    End Sub

#End Region

    Private Sub UpdateStatusCaption()

        Try

            ' The caption is cleared only when both paths are non-empty; if either is empty, the
            ' current message stays.
            If Not txtCompatBrowser.Text = "" And Not txtWebConfig.Text = "" Then StatusItem.Caption = ""

        Catch ex As Exception

            StatusItem.Caption = BuildErrorMessage(ex, "Show app version in status bar")

        End Try

    End Sub

End Class
End Namespace
