' Stand-in for the VIBlend WinForms control library, which no package registry serves.
' vButton is a plain Button that carries only the members the program's designers set.

Namespace WinForms.Controls
    Public Class vButton
        Inherits Button

        Public Property AllowAnimations As Boolean
        Public Property RoundedCornersMask As Byte
        Public Property ShowFocusRectangle As Boolean
        Public Property VIBlendTheme As Utilities.VIBLEND_THEME
    End Class
End Namespace

Namespace Utilities
    Public Enum VIBLEND_THEME
        OFFICE2010BLACK
    End Enum
End Namespace
