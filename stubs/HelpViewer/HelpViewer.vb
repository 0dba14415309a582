' Stand-in for a help viewer: Mono's Help.ShowHelp hands the help file to the program named by
' MONO_HELP_VIEWER. This one shows which file it was asked to open.
Module HelpViewer
    Sub Main(ByVal args As String())
        System.Windows.Forms.MessageBox.Show(String.Join(" ", args), "Help viewer")
    End Sub
End Module
