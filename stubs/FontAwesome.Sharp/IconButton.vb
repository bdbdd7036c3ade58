' Stand-in for FontAwesome.Sharp's IconButton: not the vendor's code; written from the program's own
' calls. The program's icon buttons show images (IconChar.None), so it is a plain Button that keeps the
' icon settings.
Imports System.Drawing
Imports System.Windows.Forms

Namespace FontAwesome.Sharp

    Public Enum IconChar
        None
    End Enum

    Public Enum FlipOrientation
        Normal
    End Enum

    Public Class IconButton
        Inherits Button

        Public Property Flip As FlipOrientation
        Public Property IconChar As IconChar
        Public Property IconColor As Color
        Public Property IconSize As Integer
        Public Property Rotation As Double
    End Class

End Namespace
