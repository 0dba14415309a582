' Stand-in for the program's hidden string table. The real texts were hidden from readers and
' are not in these files; none is decoded or made up. Each id gets a placeholder that lets
' every caller run: distinct per id, an open-file filter showing all files, and a format
' string that shows its argument.
Namespace Licensing
    Friend NotInheritable Class StringTable
        Public Shared Function GetString(ByVal id As Integer) As String
            Return "#" & id & " {0}|*"
        End Function
    End Class
End Namespace
