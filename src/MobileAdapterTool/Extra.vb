' Declares an empty public class with no members.
Namespace MobileAdapterTool
    Public Class Extra
    End Class
End Namespace
