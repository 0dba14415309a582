' Defines the three licence states as fixed integer codes, from 0 to 2.
Namespace Licensing
    Friend Enum LicenseStatus As Integer
        Unlicensed = 0
        Trial = 1
        Licensed = 2
    End Enum
End Namespace
