' Stand-in for the RibbonStyle.RibbonMenuButton control that the dialogs were drawn with (its library
' is not served here). A plain Button that takes the properties the designer sets; Click, Text and Image
' are the Button's own.
Namespace RibbonStyle
    Public Class RibbonMenuButton
        Inherits Button

        Public Enum e_arrow
            No
        End Enum

        Public Enum e_groupPos
            None
        End Enum

        Public Enum e_imagelocation
            BoxMiddleRight
        End Enum

        Public Enum e_showbase
            no
        End Enum

        Public Enum e_splitbutton
            No
        End Enum

        Public Property Arrow As e_arrow
        Public Property ColorBase As Color
        Public Property ColorBaseStroke As Color
        Public Property ColorOn As Color
        Public Property ColorOnStroke As Color
        Public Property ColorPress As Color
        Public Property ColorPressStroke As Color
        Public Property FadingSpeed As Integer
        Public Property GroupPos As e_groupPos
        Public Property ImageLocation As e_imagelocation
        Public Property ImageOffset As Integer
        Public Property IsPressed As Boolean
        Public Property KeepPress As Boolean
        Public Property MaxImageSize As Point
        Public Property MenuPos As Point
        Public Property Radius As Integer
        Public Property ShowBase As e_showbase
        Public Property SplitButton As e_splitbutton
        Public Property SplitDistance As Integer
        Public Property Title As String
    End Class
End Namespace
