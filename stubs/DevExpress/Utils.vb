' Stand-in for DevExpress Utils (commercial toolkit, not served by any registry): the appearance
' settings that the labels and status items read, as plain values.

Namespace DevExpress.Utils

    Public Enum WordWrap
        [Default]
        Wrap
    End Enum

    Public Class TextOptions
        Public Property WordWrap() As WordWrap
    End Class

    Public Class AppearanceOptions
        Public Property UseForeColor() As Boolean
    End Class

    ''' <summary>
    ''' Read by its owner whenever the owner refreshes, so it raises no change events.
    ''' </summary>
    Public Class AppearanceObject
        Public Property ForeColor() As Color
        Public ReadOnly Property Options() As New AppearanceOptions()
        Public ReadOnly Property TextOptions() As New TextOptions()
    End Class

End Namespace
