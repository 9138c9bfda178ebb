' Stand-in for DevComponents.DotNetBar.Controls.PageSlider and PageSliderPage (a commercial
' library no registry serves): pages stand side by side, PageSpacing apart, and SelectedPage
' slides them so the chosen page takes the place of the one shown before. AnimationTime is kept
' but the slide is immediate.
Namespace DevComponents.DotNetBar.Controls

    Public Class PageSliderPage
        Inherits Panel
    End Class

    Public Class PageSlider
        Inherits Panel

        Private mSelectedPage As PageSliderPage

        Public Property AnimationTime As Integer
        Public Property PageSpacing As Integer

        Public Property SelectedPage As PageSliderPage
            Get
                Return mSelectedPage
            End Get
            Set(value As PageSliderPage)
                Dim left As Integer = If(mSelectedPage Is Nothing, value.Left, mSelectedPage.Left)
                Dim index As Integer = Controls.IndexOf(value)
                mSelectedPage = value
                For Each page As Control In Controls
                    page.Left = left + (Controls.IndexOf(page) - index) * (page.Width + PageSpacing)
                Next
            End Set
        End Property

    End Class

End Namespace
