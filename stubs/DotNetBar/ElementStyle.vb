' Stand-in for DevComponents.DotNetBar (a commercial library no registry serves): the style
' settings and enums that the designer lines set. LabelX paints the solid borders it names.
Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
    End Enum

    Public Enum eColorSchemePart
        None
        BarDockedBorder
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
    End Enum

    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property CornerTypeBottomLeft As eCornerType
        Public Property CornerTypeTopRight As eCornerType
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
    End Class

End Namespace
