' Stand-in for DevExpress Utils (commercial toolkit, not served by any registry): the appearance
' settings that the labels and status items read, as plain values.

Namespace DevExpress.Utils

    Public Enum WordWrap
        [Default]
        Wrap
    End Enum

    Public Class TextOptions
        Public Property WordWrap As WordWrap
    End Class

    Public Class AppearanceOptions
        Public Property UseForeColor As Boolean
    End Class

    ''' <summary>
    ''' Read by the owner whenever it draws or refreshes its links, so it holds no change events.
    ''' </summary>
    Public Class AppearanceObject
        Private ReadOnly _options As New AppearanceOptions()
        Private ReadOnly _textOptions As New TextOptions()

        Public Property ForeColor As Color

        Public ReadOnly Property Options() As AppearanceOptions
            Get
                Return _options
            End Get
        End Property

        Public ReadOnly Property TextOptions() As TextOptions
            Get
                Return _textOptions
            End Get
        End Property
    End Class

End Namespace
