''' <summary>
''' Drives the calculator window through its text boxes and checks what its result labels show, with
''' no button press between typing and reading. Each test opens its own window, so no input carries
''' over from one test to the next. Langelier inputs go to TextBoxX3 to TextBoxX7, Ryznar inputs to
''' TextBoxX8 to TextBoxX13 after a click on Panel7, and hardness inputs to TextBoxX1 and TextBoxX2.
''' Verdicts are checked by their text and by the back colour of their label.
''' </summary>
Public Class CalculatorTests

    <Theory>
    <InlineData("en-US")>
    <InlineData("lt-LT")>
    Sub Langelier_inputs_give_the_index_its_factors_and_the_indication(culture As String)
        ' The same readings are expected in en-US and lt-LT; inputs and expected numbers pass
        ' through Local for the culture under test.
        Using f = Open(culture)
            Type(f, "TextBoxX4", Local("7.5")(0), "TextBoxX3", "500", "TextBoxX5", "200", "TextBoxX6", "100", "TextBoxX7", "25")
            ' With pH 7.5, TDS 500, hardness 200, alkalinity 100 and 25 C, LSI is -0.08, so pHs is
            ' 7.58; the three labels after it hold the factors.
            Assert.Equal(Local("-0.08", "0.62", "1.91", "1.99"), {Text(f, "LabelX28"), Text(f, "LabelX29"), Text(f, "LabelX30"), Text(f, "LabelX31")})
            Assert.Equal("Balanced", Text(f, "LabelX23"))
            Assert.Equal(Color.LightGreen, Find(Of LabelX)(f, "LabelX23").BackColor)
        End Using
    End Sub

    <Theory>
    <InlineData("9", "500", "1.42", "Scale Forming - Over Saturated", "Blue")>
    <InlineData("6", "500", "-1.58", "Corrosive - Under Saturated", "Red")>
    <InlineData("7.5", "1000", "-0.18", "Balanced", "LightGreen")>
    Sub Langelier_verdict_bands_and_the_higher_constant_from_1000_ppm_TDS(pH As String, tds As String, lsi As String, verdict As String, colour As String)
        Using f = Open()
            Type(f, "TextBoxX4", pH, "TextBoxX3", tds, "TextBoxX5", "200", "TextBoxX6", "100", "TextBoxX7", "25")
            ' Rows one and two keep pHs at 7.58 (9 - 7.58 = 1.42, 6 - 7.58 = -1.58); in row three,
            ' TDS of 1000 gives -0.18 at pH 7.5, so pHs rises by 0.10 to 7.68.
            Assert.Equal(lsi, Text(f, "LabelX28"))
            Assert.Equal(verdict, Text(f, "LabelX23"))
            ' BackColor.Name gives the known colour's name, so "Blue" matches Color.Blue.
            Assert.Equal(colour, Find(Of LabelX)(f, "LabelX23").BackColor.Name)
        End Using
    End Sub

    <Fact>
    Sub Langelier_zero_hardness_blanks_the_numbers_and_an_emptied_box_leaves_them()
        Using f = Open()
            Type(f, "TextBoxX4", "7.5", "TextBoxX3", "500", "TextBoxX5", "200", "TextBoxX6", "100", "TextBoxX7", "25")
            Type(f, "TextBoxX4", "")
            ' An emptied pH box leaves the last result, -0.08, in place rather than clearing it.
            Assert.Equal("-0.08", Text(f, "LabelX28"))
            Type(f, "TextBoxX5", "0")
            ' Zero hardness blanks all four numbers and clears the verdict colour.
            Assert.Equal({"", "", "", ""}, {Text(f, "LabelX28"), Text(f, "LabelX29"), Text(f, "LabelX30"), Text(f, "LabelX31")})
            Assert.Equal(Color.Transparent, Find(Of LabelX)(f, "LabelX23").BackColor)
        End Using
    End Sub

    <Theory>
    <InlineData("en-US")>
    <InlineData("lt-LT")>
    Sub Ryznar_inputs_give_pHs_RI_LSI_and_the_four_verdicts(culture As String)
        Using f = Open(culture)
            Click(f, "Panel7")
            Type(f, "TextBoxX13", "7", "TextBoxX11", "100", "TextBoxX10", "100", "TextBoxX9", "100", "TextBoxX8", "25")
            ' pHs is 7.89, RI is 2 × 7.89 - 7 = 8.78 and LSI is 7 - 7.89 = -0.89.
            Assert.Equal(Local("7.89", "8.78", "-0.89"), {Text(f, "LabelX35"), Text(f, "LabelX34"), Text(f, "LabelX33")})
            Assert.Equal("Water is very aggressive", Text(f, "LabelX32"))
            Assert.Equal("Heavy corrosion", Text(f, "LabelX36"))
            Assert.Equal("Under Saturated water with respect to calcium carbonate.", Text(f, "LabelX55"))
            Assert.Equal("Serious corrosion", Text(f, "LabelX54"))
        End Using
    End Sub

    ' With TDS, calcium and alkalinity at 100 ppm and 25 C, pHs is 7.888: RI = 15.78 - pH and
    ' LSI = pH - 7.89.
    <Theory>
    <InlineData("12", "Heavy scale will form", "Not Applied", "NA", "Supersaturated")>
    <InlineData("11", "Heavy scale will form", "Heavy scale", "NA", "Supersaturated")>
    <InlineData("10", "Scale will form", "Light scale", "NA", "Supersaturated")>
    <InlineData("9.3", "No difficulties", "Little scale or corrosion", "Scale forming but non corrosive", "Supersaturated")>
    <InlineData("8.5", "Water is aggressive", "Corrosion significant", "Scale forming but non corrosive", "Supersaturated")>
    <InlineData("8.2", "Water is aggressive", "Heavy corrosion", "Slightly scale forming and corrosive", "Supersaturated")>
    <InlineData("7.89", "Water is aggressive", "Heavy corrosion", "Balanced but pitting corrosion possible", "Water is considered to be neutral")>
    <InlineData("7.6", "Water is aggressive", "Heavy corrosion", "Slightly corrosion but non-scale forming", "Under Saturated")>
    <InlineData("6.5", "Water is very aggressive", "Corrosion intolerable", "Serious corrosion", "Under Saturated")>
    <InlineData("5.5", "Water is very aggressive", "Corrosion intolerable", "NA", "Under Saturated")>
    Sub Ryznar_verdict_bands(pH As String, x32 As String, x36 As String, x54 As String, x55 As String)
        Using f = Open()
            Type(f, "TextBoxX13", pH, "TextBoxX11", "100", "TextBoxX10", "100", "TextBoxX9", "100", "TextBoxX8", "25")
            ' At pH 12, RI is 3.78 and LSI 4.11; at pH 5.5, RI is 10.28 and LSI -2.39; both ends
            ' give NA in LabelX54.
            Assert.Equal({x32, x36, x54}, {Text(f, "LabelX32"), Text(f, "LabelX36"), Text(f, "LabelX54")})
            ' Only the opening text of LabelX55 must match, so a row may give just the start of a
            ' longer sentence.
            Assert.StartsWith(x55, Text(f, "LabelX55"))
        End Using
    End Sub

    <Theory>
    <InlineData("TextBoxX11", "TextBoxX10")>
    <InlineData("TextBoxX9", "TextBoxX9")>
    Sub Ryznar_zero_inputs_that_give_no_pHs_blank_every_result(zero1 As String, zero2 As String)
        Using f = Open()
            Type(f, "TextBoxX13", "7", "TextBoxX11", "100", "TextBoxX10", "100", "TextBoxX9", "100", "TextBoxX8", "25")
            ' The second row names TextBoxX9 twice, so only that one box is zeroed there.
            Type(f, zero1, "0", zero2, "0")
            For Each label In {"LabelX32", "LabelX33", "LabelX34", "LabelX35", "LabelX36", "LabelX54", "LabelX55"}
                Assert.Equal("", Text(f, label))
            Next
        End Using
    End Sub

    <Fact>
    Sub Total_hardness_from_calcium_and_magnesium_with_the_water_type()
        Using f = Open()
            Click(f, "Panel8")
            Type(f, "TextBoxX1", "40", "TextBoxX2", "10")
            ' The totals asserted in this file fit 2.5 × calcium + 4.1 × magnesium: 40 and 10 give
            ' 100 + 41 = 141.
            Assert.Equal("141  mg/l", Text(f, "LabelX5"))
            Assert.Equal("Hard Water", Text(f, "LabelX8"))
            Assert.Equal(Color.Blue, Find(Of LabelX)(f, "LabelX8").BackColor)
            Type(f, "TextBoxX2", "")
            Find(Of Slider)(f, "Slider1").Value = 200
            ' With magnesium emptied, 50 fits 2.5 × 20, where Slider1 at 200 stands for 20 mg/l,
            ' counting tenths as Slider2 does.
            Assert.Equal("50  mg/l", Text(f, "LabelX5"))
        End Using
    End Sub

    <Theory>
    <InlineData("24", "Soft Water")>
    <InlineData("48", "Moderately Hard Water")>
    <InlineData("80", "Very Hard Water")>
    Sub Total_hardness_bands_with_their_upper_limits(calcium As String, waterType As String)
        Using f = Open()
            Type(f, "TextBoxX1", calcium)
            ' Calcium of 24, 48 and 80 gives 60, 120 and 200 mg/l at 2.5 per mg/l; 60 and 120 are
            ' the highest totals still named soft and moderately hard.
            Assert.Equal(waterType, Text(f, "LabelX8"))
        End Using
    End Sub

End Class
