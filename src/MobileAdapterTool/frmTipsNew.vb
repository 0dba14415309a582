' Tip-of-the-day form that shows random lines from a text file in the Resources folder beside the
' executable. On load it sets the startup checkbox from a saved setting and reads the tips into a
' collection. The Next button picks another random tip, and the checkbox writes its state back to
' the setting.
Option Strict Off
Option Explicit On

Namespace MobileAdapterTool
Public Class frmTipsNew
#Region "Defines"
    Public Const mstrERRORMESSAGE As String = "form Name: frmTip" & vbCrLf & "Proc Name: "
#End Region
#Region "Class Variables"
    Private msTips As New Collection
    Private Const msTIPFILE As String = "TIPOFDAY.TXT"
    Private miCurTipNo As Integer
#End Region
#Region "Private Methods"
    Private Sub ShowNextTip()
        ' The Collection is 1-based and Rnd lies in [0, 1), so with 5 tips Int(5 * Rnd + 1) gives
        ' 1 to 5; the same tip can come up twice in a row.
        miCurTipNo = Int(msTips.Count * Rnd + 1)
        DisplayCurrentTip()
    End Sub
#End Region
#Region "Tip Functions"
    Public Function LoadTips(ByRef sFile As String) As Boolean
        Dim iFile As Short
        Dim sTipString As String

        iFile = FreeFile()

        If sFile = "" Then
            LoadTips = False
            Exit Function
        End If

        If Dir(sFile) = "" Then
            LoadTips = False
            Exit Function
        End If

        FileOpen(iFile, sFile, OpenMode.Input)

        ' Every line, blank ones included, becomes one tip.
        Do While Not EOF(iFile)
            sTipString = LineInput(iFile)
            msTips.Add(sTipString)
        Loop

        FileClose(iFile)

        ' Tips are appended, so calling this again adds duplicates.
        ShowNextTip()

        LoadTips = True
    End Function
#End Region
#Region "Command Button Events"
    Private Sub LoadTipsAtStartup_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadTipsAtStartup.CheckStateChanged
        If LoadTipsAtStartup.Checked Then
            My.Settings.ShowAtStartup = True
        Else
            My.Settings.ShowAtStartup = False
        End If
    End Sub
    Private Sub NextTip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NextTipButton.Click
        ShowNextTip()
    End Sub
    Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkButton.Click
        Me.Close()
    End Sub
#End Region
#Region "Form Events"
    Private Sub frmTip_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            If My.Settings.ShowAtStartup = True Then
                LoadTipsAtStartup.Checked = True
            Else
                LoadTipsAtStartup.Checked = False
            End If

            ' Seeds Rnd from the timer, so the first tip varies between launches.
            Randomize()

            If Not LoadTips(My.Application.Info.DirectoryPath & ("\Resources\" & msTIPFILE)) Then
                Me.lblTipText.Text = "Tips not available."
            End If
        Catch ex As Exception
            Licensing.ActivationFlags.ShowMessage("The program could not load the Tip of the Day module. Please make sure you have the appropriate permissions to run this program.")
        End Try
    End Sub
#End Region
#Region "Public Methods"
    Public Sub DisplayCurrentTip()
        ' With no tips the label keeps its current text.
        If msTips.Count > 0 Then
            Me.lblTipText.Text = msTips.Item(miCurTipNo)
        End If
    End Sub
#End Region
End Class
End Namespace
