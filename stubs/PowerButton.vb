' Replacement for the outside PowerButton control, which no package registry serves: a plain
' button whose extra look-and-sound properties are only kept values.
Namespace Arcadia.PowerTouch
    Public Class PowerButtonEnum
        Public Enum asdClickSound
            CoolSound
        End Enum
        Public Enum asdXPColorScheme
            XPLunaNormal
        End Enum
    End Class

    Public Class PowerButton
        Inherits Button

        Public Property BorderColor As Color
        Public Property MouseInSound As PowerButtonEnum.asdClickSound
        Public Property TextMargins As String
        Public Property XPColorScheme As PowerButtonEnum.asdXPColorScheme
    End Class
End Namespace
