' Stand-in for DevComponents.DotNetBar.Metro.MetroTileItem (a commercial library no registry
' serves): the tile settings the designer lines set. The program places no tile anywhere.
Namespace DevComponents.DotNetBar.Metro

    Public Enum eMetroTileColor
        Green
    End Enum

    Public Class MetroTileItem
        Public Property Name As String
        Public Property SymbolColor As Color
        Public Property TileColor As eMetroTileColor
        Public ReadOnly Property TileStyle As New ElementStyle
        Public Property TitleText As String
        Public Property TitleTextAlignment As ContentAlignment
        Public Property TitleTextColor As Color
        Public Property TitleTextFont As Font
    End Class

End Namespace
