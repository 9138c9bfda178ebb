' Stand-in for DevComponents.DotNetBar.Controls.Slider (a commercial library no registry serves):
' a track bar the user drags from 0 to Maximum. A Value set outside that range is held at its
' nearest end instead of throwing; ValueChanged comes from the track bar when Value changes.
Namespace DevComponents.DotNetBar.Controls

    Public Class Slider
        Inherits TrackBar

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property LabelWidth As Integer
        Public Property DecreaseTooltip As String
        Public Property IncreaseTooltip As String
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            AutoSize = False
            TickStyle = TickStyle.None
        End Sub

        Public Shadows Property Value As Integer
            Get
                Return MyBase.Value
            End Get
            Set(value As Integer)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, value))
            End Set
        End Property

    End Class

End Namespace
