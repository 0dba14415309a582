Imports System.Reflection
Imports DevExpress.XtraBars
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A test on the real forms: starts from default settings and closes every form it left open.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Sub New()
        My.Settings.Reset()
    End Sub

    ''' <summary>Opens the main form (its default instance) with the splash closed.</summary>
    Protected Shared Function OpenMain() As Main
        Dim form As Main = My.Forms.Main
        form.Show()
        My.Forms.SplashScreen1.Close()
        Application.DoEvents()
        Return form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        StopAnswering()
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
        Application.DoEvents()
    End Sub
End Class

''' <summary>
''' Drives the real forms as a user would: clicks the strip item that shows a bar item, presses
''' keys through the form's own key handling, and answers the modal dialogs a job opens, from a
''' timer that ticks inside their modal loop (a dialog left unanswered is closed, never waited on).
''' </summary>
Friend Module UiDriver

    Sub Click(ByVal parent As Control, ByVal item As BarItem)
        Dim link As ToolStripItem = FindLink(parent, item)
        Assert.NotNull(link)
        link.PerformClick()
    End Sub

    Private Function FindLink(ByVal parent As Control, ByVal item As BarItem) As ToolStripItem
        Dim strip As ToolStrip = TryCast(parent, ToolStrip)
        If strip IsNot Nothing Then
            Dim found As ToolStripItem = FindLink(strip.Items, item)
            If found IsNot Nothing Then Return found
        End If
        For Each child As Control In parent.Controls
            Dim found As ToolStripItem = FindLink(child, item)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Function FindLink(ByVal items As ToolStripItemCollection, ByVal item As BarItem) As ToolStripItem
        For Each link As ToolStripItem In items
            If link.Tag Is item Then Return link
            Dim dropDown As ToolStripDropDownItem = TryCast(link, ToolStripDropDownItem)
            If dropDown IsNot Nothing Then
                Dim found As ToolStripItem = FindLink(dropDown.DropDownItems, item)
                If found IsNot Nothing Then Return found
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends a key to the form the way a key press reaches it: shortcuts first, then KeyDown.
    ''' </summary>
    Sub Press(ByVal form As Form, ByVal key As Keys)
        Dim msg As New Message()
        Dim taken As Boolean = CBool(GetType(Form).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, New Object() {msg, key}))
        If Not taken Then GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, New Object() {New KeyEventArgs(key)})
    End Sub

    Private answering As Timer

    Sub StopAnswering()
        If answering IsNot Nothing Then answering.Dispose()
    End Sub

    ''' <summary>
    ''' Answers the next modal dialogs in turn with the given actions, from the moment this is
    ''' called, in place of any answers before; any further dialog is closed. Each answer runs
    ''' after the tick, so that a dialog it opens in turn is answered too.
    ''' </summary>
    Sub Answer(ByVal ParamArray answers As Action(Of Form)())
        StopAnswering()
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim seen As New HashSet(Of Form)
        Dim timer As New Timer() With {.Interval = 100}
        answering = timer
        Dim ticks As Integer = 0
        AddHandler timer.Tick, Sub()
                                   ticks += 1
                                   Dim modals As List(Of Form) = Application.OpenForms.Cast(Of Form)().Where(Function(open) open.Modal AndAlso open.Visible).ToList()
                                   For Each open As Form In modals
                                       If seen.Add(open) Then
                                           If pending.Count > 0 Then open.BeginInvoke(pending.Dequeue(), open) Else open.Close()
                                           Return
                                       End If
                                   Next
                                   If ticks > 100 Then modals.ForEach(Sub(open) open.Close())
                                   If (pending.Count = 0 AndAlso modals.Count = 0) OrElse ticks > 100 Then timer.Dispose()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Picks a file in an open-file dialog. Given no folder, Mono's dialog starts in the desktop
    ''' folder and refuses any file while that folder is missing, so it is made first.
    ''' </summary>
    Function ChooseFile(ByVal path As String) As Action(Of Form)
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Return Sub(dialog)
                   dialog.ActiveControl.Text = path
                   dialog.AcceptButton.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' The GAC buttons sit in the inputs that loading the control assembly unlocks, whether or not
    ''' a library was picked: the dialog is cancelled here.
    ''' </summary>
    Sub UnlockInputs(ByVal form As Main)
        Answer(Sub(dialog) dialog.Close())
        Press(form, Keys.F2)
    End Sub

    ''' <summary>The text of a message box, which Mono's message box form keeps to itself.</summary>
    Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

    ''' <summary>Ends the program as My.Application does, raising its Shutdown.</summary>
    Sub EndProgram()
        Dim onShutdown As MethodInfo = GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", BindingFlags.Instance Or BindingFlags.NonPublic)
        onShutdown.Invoke(Activator.CreateInstance(GetType(Main).Assembly.GetType("My.MyApplication"), True), Nothing)
    End Sub

    Function Hidden(ByVal id As Integer) As String
        Return StringTable.GetString(id)
    End Function

    Sub StoreTrial(ByVal stateKey As String, ByVal startedDaysAgo As Double, ByVal lastRunHoursAgo As Double, ByVal runCount As Integer)
        Using state As RegistryKey = Registry.CurrentUser.CreateSubKey(ActivationFlags.KeyName & "\" & stateKey)
            state.SetValue("StartedAt", Date.UtcNow.AddDays(-startedDaysAgo).Ticks.ToString())
            state.SetValue("LastRunAt", Date.UtcNow.AddHours(-lastRunHoursAgo).Ticks.ToString())
            state.SetValue("RunCount", runCount)
        End Using
    End Sub

    ''' <summary>
    ''' Runs a step that sets the trial of stateKey, then puts the user's own trial state back as it
    ''' was, so that no test moves the real trial.
    ''' </summary>
    Sub KeepTrial(ByVal stateKey As String, ByVal run As Action)
        Dim path As String = ActivationFlags.KeyName & "\" & stateKey
        Dim saved As New Dictionary(Of String, Object)
        Using state As RegistryKey = Registry.CurrentUser.OpenSubKey(path)
            If state IsNot Nothing Then
                For Each name As String In state.GetValueNames()
                    saved(name) = state.GetValue(name)
                Next
            End If
        End Using
        Try
            run()
        Finally
            Registry.CurrentUser.DeleteSubKeyTree(path, False)
            If saved.Count > 0 Then
                Using state As RegistryKey = Registry.CurrentUser.CreateSubKey(path)
                    For Each pair As KeyValuePair(Of String, Object) In saved
                        state.SetValue(pair.Key, pair.Value)
                    Next
                End Using
            End If
        End Try
    End Sub
End Module
