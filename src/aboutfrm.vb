''' <summary>
''' The About view that WC2018.Label12_Click shows inside Panel2 in place of the calculator pages.
''' </summary>
Public Class aboutfrm

    ''' <summary>
    ''' Hides the view and shows the pages again; the next About click shows it once more.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        CType(ParentForm, WC2018).PageSlider1.Visible = True
    End Sub

End Class
