''' <summary>
''' Checks the input rules that all the boxes share: the keys a box accepts, the range warning, the
''' range tooltips, and how each slider follows its box. Each test opens its own window, and every
''' box starts at zero.
''' </summary>
Public Class InputTests

    <Fact>
    Sub Every_box_takes_digits_backspace_space_comma_and_one_dot_only_and_text_of_them_that_is_no_number_yet()
        Using f = Open()
            For Each box In Boxes
                For Each allowed In {"7"c, ChrW(8), " "c, ","c, "."c}
                    ' Key returns True when the box refuses the character, so each of these keys
                    ' must be accepted.
                    Assert.False(Key(f, box, allowed), box & " refused " & allowed)
                Next
                Assert.True(Key(f, box, "a"c), box)
                Type(f, box, "0.0")
                ' With "0.0" already in the box, a second dot is refused.
                Assert.True(Key(f, box, "."c), box)
                ' No assertion follows; typing a lone dot or "1 2" need only raise no exception.
                Type(f, box, ".", box, "1 2")
            Next
        End Using
    End Sub

    ''' <summary>Mono's message box draws its text itself, so the text is read from its fields.</summary>
    Private Shared Function MessageText(box As Form) As String
        ' Returns the first private string field of the form that contains "range", or Nothing
        ' when there is none.
        Return box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Select(Function(field) TryCast(field.GetValue(box), String)).FirstOrDefault(Function(value) value IsNot Nothing AndAlso value.Contains("range"))
    End Function

    <Fact>
    Sub A_value_past_the_maximum_warns_and_the_slider_stops_at_its_end()
        Using f = Open()
            Dim warning As String = Nothing
            ' The warning box is modal, so Type blocks until it closes; this Forms timer keeps
            ' ticking inside the modal loop, reads the box and closes it so the test can go on.
            Dim closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        If open IsNot f Then warning = MessageText(open) : open.Close() : Exit For
                    Next
                End Sub
            closer.Start()
            Type(f, "TextBoxX4", "20")
            closer.Stop()
            Assert.Equal("pH range 0 - 14", warning)
            ' pH 20 is out of range, so Slider4, which counts hundredths, stops at its maximum of
            ' 1400, which is pH 14.
            Assert.Equal(1400, Find(Of Slider)(f, "Slider4").Value)
        End Using
    End Sub

    <Fact>
    Sub Hovering_a_box_or_slider_shows_its_range()
        Using f = Open()
            Raise(Find(Of TextBoxX)(f, "TextBoxX3"), "OnMouseHover", EventArgs.Empty)
            Raise(Find(Of Slider)(f, "Slider1"), "OnMouseHover", EventArgs.Empty)
            Assert.Equal("TDS Range 0 - 10000 ppm", Part(Of ToolTip)(f, "ToolTip1").GetToolTip(Find(Of TextBoxX)(f, "TextBoxX3")))
            Assert.Equal("Calcium ion concentration Range 0 - 1000 mg/l", Part(Of ToolTip)(f, "ToolTip1").GetToolTip(Find(Of Slider)(f, "Slider1")))
        End Using
    End Sub

    <Fact>
    Sub Each_slider_and_its_box_stay_in_step_on_their_own_scale()
        Using f = Open()
            Find(Of Slider)(f, "Slider4").Value = 725
            Find(Of Slider)(f, "Slider7").Value = 255
            ' Slider4 counts hundredths (725 is 7.25) and Slider7 counts tenths (255 is 25.5).
            Assert.Equal({"7.25", "25.5"}, {Text(f, "TextBoxX4"), Text(f, "TextBoxX7")})
            Type(f, "TextBoxX9", "120.6", "TextBoxX3", "800", "TextBoxX2", "12.3")
            ' 120.6 rounds to 121 on whole units, 800 stays 800 and 12.3 becomes 123 tenths.
            Assert.Equal({121, 800, 123}, {Find(Of Slider)(f, "Slider9").Value, Find(Of Slider)(f, "Slider3").Value, Find(Of Slider)(f, "Slider2").Value})
            ' With calcium still zero, 12.3 mg/l of magnesium × 4.1 = 50.43.
            Assert.Equal("50.43  mg/l", Text(f, "LabelX5"))
        End Using
    End Sub

End Class
