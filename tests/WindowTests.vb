''' <summary>
''' Drives a real WC2018 window through the Ui helpers, which find controls by name and raise their
''' protected event methods, then checks the visible outcome. Each test opens its own window in a
''' Using block, so it is disposed and no state carries into the next test. The assembly turns off
''' parallel test runs, so these windows never overlap. The tests cover four things: the reset
''' button, the sliding pages behind the side tabs, the title bar's drag, minimise and button
''' highlighting, and the About view that temporarily replaces the pages.
''' </summary>
Public Class WindowTests

    ''' <summary>
    ''' A page counts as shown only when its whole bounds fit inside the slider's client area, so a
    ''' page moved partly or fully out of view fails the check.
    ''' </summary>
    Private Shared Function Shown(f As Form, page As String) As Boolean
        Return Find(Of PageSlider)(f, "PageSlider1").ClientRectangle.Contains(Find(Of PageSliderPage)(f, page).Bounds)
    End Function

    <Fact>
    Sub Start_Over_sets_every_input_to_zero_and_blanks_the_results()
        Using f = Open()
            ' All twelve boxes in Boxes get a non-zero value first, so a "0" afterwards can only
            ' come from the reset.
            Type(f, "TextBoxX4", "9", "TextBoxX3", "500", "TextBoxX5", "200", "TextBoxX6", "100", "TextBoxX7", "25")
            Type(f, "TextBoxX13", "7", "TextBoxX11", "100", "TextBoxX10", "100", "TextBoxX9", "100", "TextBoxX8", "25")
            Type(f, "TextBoxX1", "40", "TextBoxX2", "10")
            Find(Of Button)(f, "Button1").PerformClick()
            For Each box In Boxes
                Assert.Equal("0", Text(f, box))
            Next
            ' LabelX32, LabelX54 and LabelX55 appear in both lists, so they must lose both their
            ' text and their highlight colour.
            For Each label In {"LabelX28", "LabelX32", "LabelX35", "LabelX54", "LabelX55"}
                Assert.Equal("", Text(f, label))
            Next
            For Each label In {"LabelX23", "LabelX32", "LabelX36", "LabelX54", "LabelX55", "LabelX5", "LabelX8"}
                Assert.Equal(Color.Transparent, Find(Of LabelX)(f, label).BackColor)
            Next
        End Using
    End Sub

    <Fact>
    Sub Side_tabs_show_their_page_and_the_marker_follows_the_pointer()
        Using f = Open()
            Click(f, "Panel7")
            Assert.True(Shown(f, "PageSliderPage2"))
            Click(f, "Panel8")
            Assert.True(Shown(f, "PageSliderPage3"))
            Assert.False(Shown(f, "PageSliderPage1"))
            Click(f, "Panel6")
            Assert.True(Shown(f, "PageSliderPage1"))

            ' Hovering a tab moves the marker panel to the tab's height and tints the tab; leaving
            ' restores the tab's resting tint.
            Dim tab = Find(Of Panel)(f, "Panel8")
            Raise(tab, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal(tab.Top, Find(Of Panel)(f, "Panel5").Top)
            Assert.Equal(Color.FromArgb(30, Color.Orange), tab.BackColor)
            Raise(tab, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(Color.FromArgb(50, Color.White), tab.BackColor)
        End Using
    End Sub

    <Fact>
    Sub Title_bar_minimises_drags_the_window_and_lights_its_buttons()
        Using f = Open()
            For Each handle In {"Panel4", "Label11", "PictureBox1"}
                Dim grip = Find(Of Control)(f, handle)
                Dim start = f.Location
                ' Down at (10,10) and a move to (14,15) shift the window by (+4,+5). The move to
                ' (30,30) after the button is released must add nothing further, so the final
                ' location stays start+(4,5).
                Raise(grip, "OnMouseDown", Mouse(10, 10))
                Raise(grip, "OnMouseMove", Mouse(14, 15))
                Raise(grip, "OnMouseUp", Mouse(14, 15))
                Raise(grip, "OnMouseMove", Mouse(30, 30))
                Assert.Equal(New Point(start.X + 4, start.Y + 5), f.Location)
            Next

            Dim close = Find(Of Label)(f, "Label2")
            Raise(close, "OnMouseMove", Mouse(1, 1))
            Assert.Equal(Color.FromArgb(105, 191, 243), close.BackColor)
            Raise(close, "OnMouseDown", Mouse(1, 1))
            Assert.Equal({Color.AliceBlue, Color.Black}, {close.BackColor, close.ForeColor})
            Raise(close, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal({Color.Transparent, Color.Lavender}, {close.BackColor, close.ForeColor})
        End Using
        ' Without a window manager, Xvfb keeps a shown window as it is; a window not yet shown
        ' keeps the state that _ asks for.
        Using f As New WCal2018.WC2018
            Click(f, "Label3")
            Assert.Equal(FormWindowState.Minimized, f.WindowState)
        End Using
    End Sub

    <Fact>
    Sub About_opens_in_the_content_area_and_its_button_brings_the_pages_back()
        Using f = Open()
            Dim pages = Find(Of PageSlider)(f, "PageSlider1")
            ' The second round shows that the About view can be opened again after its own button
            ' has hidden it.
            For Each round In {1, 2}
                Click(f, "Label12")
                Dim about = Find(Of Form)(f, "aboutfrm")
                Assert.True(about.Visible)
                Assert.Same(Find(Of Panel)(f, "Panel2"), about.Parent)
                Assert.False(pages.Visible)
                Assert.Contains("Version 2.1.2018", Text(about, "Label1"))
                Find(Of Button)(about, "Button1").PerformClick()
                Assert.False(about.Visible)
                Assert.True(pages.Visible)
            Next
        End Using
    End Sub

End Class
