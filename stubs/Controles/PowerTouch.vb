' Stand-in for Arcadia.PowerTouch, an outside control library that is not to be had here.
' PowerButton is a plain Windows Forms button: it keeps the styling properties that the designer
' code sets, shows its Text and Image and raises Click. The calendar reads month, year and total
' off these buttons' Text.
Namespace Arcadia.PowerTouch

    Public Class PowerButtonEnum
        Public Enum asdAppearanceStyle
            asdAppearanceStyleFlatWBorders
        End Enum
        Public Enum asdBorderStyle
            asdBorderStyleAll
        End Enum
        Public Enum asdClickSound
            asdSoundDefault
        End Enum
        Public Enum asdFlatStyle
            asdFlatStylePopup
        End Enum
        Public Enum asdGradientStyleVariant
            asdVariant1
        End Enum
        Public Enum asdImageEffect
            asdImageEffectHighContrast
            asdImageEffectShrink
        End Enum
        Public Enum asdMenuButtonStyle
            asdMenuButtonStyleFixed
        End Enum
        Public Enum asdXPColorScheme
            asdXPColorSchemeNormal
        End Enum
    End Class

    Public Class PowerButtonMenuItem
        Public Property Index As Integer
        Public Property Shortcut As Shortcut
        Public Property SidebarImage As Image
        Public Property Text As String
    End Class

    Public Class PowerButton
        Inherits Button

        Public Property Active As Boolean
        Public Property AppearanceStyle As PowerButtonEnum.asdAppearanceStyle
        Public Property BorderColor As Color
        Public Property BorderStyle As PowerButtonEnum.asdBorderStyle
        Public Property ClickSound As PowerButtonEnum.asdClickSound
        Public Property CornerStyle As String
        Public Property DisabledFont As Font
        Public Property DisabledGradient As Boolean
        Public Property DisabledGradientColor1 As Color
        Public Property DisabledGradientColor2 As Color
        Public Property DisabledImageAlign As ContentAlignment
        Public Property DisabledImageTransparentColor As Color
        Public Property DownBorderColor As Color
        Public Property DownFont As Font
        Public Property DownGradient As Boolean
        Public Property DownGradientColor1 As Color
        Public Property DownGradientColor2 As Color
        Public Property DownGradientStyleVariant As PowerButtonEnum.asdGradientStyleVariant
        Public Shadows Property FlatStyle As PowerButtonEnum.asdFlatStyle
        Public Property Gradient As Boolean
        Public Property GradientColor1 As Color
        Public Property GradientColor2 As Color
        Public Property ImageEffectWhenMouseDown As PowerButtonEnum.asdImageEffect
        Public Property ImageEffectWhenMouseOver As PowerButtonEnum.asdImageEffect
        Public Property ImageMargins As String
        Public Property ImageTransparentColor As Color
        Public Property MenuButtonStyle As PowerButtonEnum.asdMenuButtonStyle
        Public Property MenuFont As Font
        Public ReadOnly Property MenuItems As New List(Of PowerButtonMenuItem)
        Public Property MenuSidebar As Boolean
        Public Property MouseInBorderColor As Color
        Public Property MouseInFont As Font
        Public Property MouseInGradient As Boolean
        Public Property MouseInGradientColor1 As Color
        Public Property MouseInGradientColor2 As Color
        Public Property ShowDefaultBorder As Boolean
        Public Property ShowFocusBorder As Boolean
        Public Property ShowMenuButtonTriangle As Boolean
        Public Property TextMargins As String
        Public Property XPColorScheme As PowerButtonEnum.asdXPColorScheme
    End Class

End Namespace
