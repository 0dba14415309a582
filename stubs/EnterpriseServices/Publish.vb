' Stand-in for System.EnterpriseServices.Internal.Publish (GacInstall, GacRemove only): Mono's
' throws NotImplementedException, so this one does the work through Mono's own gacutil and
' throws when gacutil fails, or FileNotFoundException for a file that is not there.
Imports System.Diagnostics

Namespace System.EnterpriseServices.Internal
    Public Class Publish

        Public Sub GacInstall(ByVal AssemblyPath As String)
            If Not IO.File.Exists(AssemblyPath) Then Throw New IO.FileNotFoundException(Nothing, AssemblyPath)
            RunGacUtil("-i """ & AssemblyPath & """")
        End Sub

        Public Sub GacRemove(ByVal AssemblyPath As String)
            RunGacUtil("-u """ & Reflection.AssemblyName.GetAssemblyName(AssemblyPath).FullName & """")
        End Sub

        Private Shared Sub RunGacUtil(ByVal arguments As String)
            Dim info As New ProcessStartInfo("gacutil", arguments)
            info.UseShellExecute = False
            info.RedirectStandardOutput = True
            Using gacutil As Process = Process.Start(info)
                Dim output As String = gacutil.StandardOutput.ReadToEnd()
                gacutil.WaitForExit()
                ' gacutil -u ends with 0 even when it removed nothing, so its count is read too.
                If gacutil.ExitCode <> 0 OrElse output.Contains("Assemblies uninstalled = 0") Then
                    Throw New InvalidOperationException(output.Trim())
                End If
            End Using
        End Sub
    End Class
End Namespace
