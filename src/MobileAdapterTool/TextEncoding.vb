' Defines two text encoding choices as integer codes: Hex is 0 and Base32 is 1.
Namespace MobileAdapterTool
    Friend Enum TextEncoding As Integer
        Hex = 0
        Base32 = 1
    End Enum
End Namespace
