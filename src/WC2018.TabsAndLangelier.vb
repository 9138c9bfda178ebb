' Drives a water-chemistry calculator form, with three tab panels that switch a page slider and
' two groups of inputs that feed LSI_calculation and RSI_calculation. Each input pairs a slider
' with a text box. Moving the slider writes the scaled value into the box. Typing a number into
' the box pushes it back into the slider. Both paths then recalculate, so one edit can bounce once
' between the two handlers and run the calculation more than once. Load seeds every input with
' zero, which leaves the LSI results blank until real hardness and alkalinity values arrive.
Partial Public Class WC2018
    Inherits System.Windows.Forms.Form

    Private Sub WC2018_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only an MdiClient survives the cast. Every other control throws InvalidCastException,
        ' which the empty Catch swallows, so just the MDI background area takes the form colour.
        For Each ctl As Control In Me.Controls 'change all containers background color or form background color
            Try
                Dim ctl1 As MdiClient
                ctl1 = CType(ctl, MdiClient)
                ctl1.BackColor = Me.BackColor
            Catch exc As InvalidCastException

            End Try
        Next

        ' Each tab gets its own resting white alpha (90, 70, 50). The MouseLeave and MouseUp
        ' handlers restore exactly these values, so a change here must be made there too.
        Panel6.BackColor = Color.FromArgb(90, Color.White)
        Panel7.BackColor = Color.FromArgb(70, Color.White)
        Panel8.BackColor = Color.FromArgb(50, Color.White)
        ' Shows and highlights the first page on start by calling the click handler directly with
        ' Load's own arguments.
        selectedpage = 1
        selectpagename = "panel6"
        Panel6_Click(sender, e)

        'LSI
        TextBoxX3.Text = 0
        ' Each assignment turns 0 into the text "0" by implicit conversion and raises that box's
        ' TextChanged. That sets the paired slider and calls LSI_calculation, so the calculation
        ' runs once per field during Load.
        TextBoxX4.Text = 0
        TextBoxX5.Text = 0
        TextBoxX6.Text = 0
        TextBoxX7.Text = 0
        ' Setting the fields to 0 runs LSI_calculation with zero hardness, which blanks the
        ' numbers and this text; the status label is reset here as well.
        LabelX23.Text = ""
        LabelX23.BackColor = Color.Transparent

        'RSI
        TextBoxX8.Text = 0
        ' As above, each zero raises TextChanged. For TextBoxX13, TextBoxX11 and TextBoxX10 that
        ' sets the paired slider and calls RSI_calculation.
        TextBoxX9.Text = 0
        TextBoxX10.Text = 0
        TextBoxX11.Text = 0
        TextBoxX13.Text = 0
        TextBoxX1.Text = 0
        TextBoxX2.Text = 0
    End Sub


    ''' <summary>
    ''' selectedpage records the current page as 1, 2 or 3. Click comes after MouseUp, so the strong
    ''' orange set here lasts until MouseLeave puts back the resting white.
    ''' </summary>
    Private Sub Panel6_Click(sender As Object, e As EventArgs) Handles Panel6.Click
        PageSlider1.SelectedPage = PageSliderPage1
        selectedpage = 1
        Panel6.BackColor = Color.FromArgb(100, Color.Orange)
        PageSliderPage1.BackColor = Color.FromArgb(90, Color.White)
    End Sub

    ''' <summary>
    ''' Pressing uses the same shade as hovering, so MouseDown shows no visible change over hover.
    ''' </summary>
    Private Sub Panel6_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel6.MouseDown
        Panel6.BackColor = Color.FromArgb(70, Color.Orange)
    End Sub

    Private Sub Panel6_MouseEnter(sender As Object, e As EventArgs) Handles Panel6.MouseEnter
        Panel6.BackColor = Color.FromArgb(70, Color.Orange)
        ' Panel5 acts as a marker. Its Top follows whichever tab the pointer enters and stays
        ' there after the pointer leaves.
        Panel5.Top = Panel6.Top
    End Sub

    ''' <summary>
    ''' Restores the 90-alpha white that Load gave this panel.
    ''' </summary>
    Private Sub Panel6_MouseLeave(sender As Object, e As EventArgs) Handles Panel6.MouseLeave
        Panel6.BackColor = Color.FromArgb(90, Color.White)
    End Sub

    Private Sub Panel6_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel6.MouseUp
        ' MouseUp resets to resting white even while the pointer is still over the panel, so the
        ' hover shade is gone until the pointer re-enters.
        Panel6.BackColor = Color.FromArgb(90, Color.White)
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub Panel7_Click(sender As Object, e As EventArgs) Handles Panel7.Click
        ' Same pattern as Panel6_Click for page 2. Each tab's alphas are lower than the one above
        ' it: 100, 90 and 70 orange on click, 90, 70 and 50 white at rest.
        PageSlider1.SelectedPage = PageSliderPage2
        selectedpage = 2
        Panel7.BackColor = Color.FromArgb(90, Color.Orange)
        PageSliderPage2.BackColor = Color.FromArgb(70, Color.White)
    End Sub

    Private Sub panel7_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel7.MouseDown
        ' Down and hover share 50-alpha orange, 40 below this tab's click shade.
        Panel7.BackColor = Color.FromArgb(50, Color.Orange)
    End Sub

    Private Sub panel7_MouseEnter(sender As Object, e As EventArgs) Handles Panel7.MouseEnter
        Panel7.BackColor = Color.FromArgb(50, Color.Orange)
        Panel5.Top = Panel7.Top
    End Sub

    Private Sub panel7_MouseLeave(sender As Object, e As EventArgs) Handles Panel7.MouseLeave
        Panel7.BackColor = Color.FromArgb(70, Color.White)
    End Sub

    Private Sub panel7_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel7.MouseUp
        Panel7.BackColor = Color.FromArgb(70, Color.White)
    End Sub

    Private Sub Panel8_Click(sender As Object, e As EventArgs) Handles Panel8.Click
        PageSlider1.SelectedPage = PageSliderPage3
        selectedpage = 3
        Panel8.BackColor = Color.FromArgb(70, Color.Orange)
        PageSliderPage3.BackColor = Color.FromArgb(50, Color.White)
    End Sub
    Private Sub panel8_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel8.MouseDown
        ' 30-alpha orange, the faintest hover shade of the three tabs.
        Panel8.BackColor = Color.FromArgb(30, Color.Orange)
    End Sub

    Private Sub panel8_MouseEnter(sender As Object, e As EventArgs) Handles Panel8.MouseEnter
        Panel8.BackColor = Color.FromArgb(30, Color.Orange)
        Panel5.Top = Panel8.Top
    End Sub

    Private Sub panel8_MouseLeave(sender As Object, e As EventArgs) Handles Panel8.MouseLeave
        ' Restores the 50-alpha white set in Load.
        Panel8.BackColor = Color.FromArgb(50, Color.White)
    End Sub

    Private Sub panel8_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel8.MouseUp
        Panel8.BackColor = Color.FromArgb(50, Color.White)
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub Slider4_MouseHover(sender As Object, e As EventArgs) Handles Slider4.MouseHover
        ' Runs on every hover; SetToolTip replaces any earlier text for the same control.
        ToolTip1.SetToolTip(Me.Slider4, "pH Range 0 - 14")
    End Sub
    Private Sub Slider4_ValueChanged(sender As Object, e As EventArgs) Handles Slider4.ValueChanged
        ' The slider holds pH times 100, so 725 shows as 7.25. Setting Text raises
        ' TextBoxX4_TextChanged, which writes the same 725 back to the slider.
        TextBoxX4.Text = Slider4.Value / 100
        LSI_calculation()
    End Sub
    ''' <summary>
    ''' Filters keys typed into the pH box: digits, backspace, space and comma pass, a dot passes
    ''' only while the text has none, and any other key is dropped.
    ''' </summary>
    Private Sub TextBoxX4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX4.KeyPress
        ' Leaving Handled false lets the key through, and the KeyChar assignments change nothing.
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then 'allow only numbers
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then 'allow only backspace
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then 'allow only sapces
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then 'allow only comma
            e.KeyChar = ","

            'allow only one dot
        ElseIf e.KeyChar = "." Then
            ' IndexOf checks the whole current text, not the selection, so a dot is refused even
            ' when the selected part that would be replaced holds the existing dot.
            If Me.TextBoxX4.Text.IndexOf(".") > -1 Then
                e.Handled = True 'multiple dots are avoided
            End If
        Else
            e.Handled = True 'All other characters are ignored

        End If
    End Sub
    Private Sub TextBoxX4_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX4.MouseHover
        ToolTip1.SetToolTip(Me.TextBoxX4, "pH Range 0 - 14")
    End Sub
    Private Sub TextBoxX4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX4.TextChanged

        ' Skips text that is no number yet, such as the empty box left after backspacing out every
        ' digit or a lone dot, since the conversions below fail on it.
        If Not IsNumeric(TextBoxX4.Text) Then
            Exit Sub
        End If

        ' The text is compared with 14 by implicit conversion to a number. The message is only a
        ' warning, because the code goes on to set the slider with the same value.
        If TextBoxX4.Text > 14 Then
            MessageBox.Show("pH range 0 - 14")
        End If

        ' "7.25" * 100 gives 725 for the slider. The slider's ValueChanged then rewrites the text
        ' and calls LSI_calculation, and the call below runs it again.
        Slider4.Value = TextBoxX4.Text * 100
        LSI_calculation()
    End Sub
    ''''''''''''''''''------------------------'''''''''''''''''''''''''
    Private Sub Slider3_MouseHover(sender As Object, e As EventArgs) Handles Slider3.MouseHover
        ToolTip1.SetToolTip(Me.Slider3, "TDS Range 0 - 10000 ppm")
    End Sub
    Private Sub Slider3_ValueChanged(sender As Object, e As EventArgs) Handles Slider3.ValueChanged
        ' TDS maps one to one, so slider 850 shows "850".
        TextBoxX3.Text = Slider3.Value
        LSI_calculation()
    End Sub
    Private Sub TextBoxX3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX3.KeyPress
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then 'allow only numbers
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then 'allow only backspace
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then 'allow only sapces
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then 'allow only comma
            e.KeyChar = ","

            'allow only one dot
        ElseIf e.KeyChar = "." Then
            If Me.TextBoxX3.Text.IndexOf(".") > -1 Then
                e.Handled = True 'multiple dots are avoided
            End If
        Else
            e.Handled = True 'All other characters are ignored

        End If
    End Sub
    Private Sub TextBoxX3_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX3.MouseHover
        ToolTip1.SetToolTip(Me.TextBoxX3, "TDS Range 0 - 10000 ppm")
    End Sub
    Private Sub TextBoxX3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX3.TextChanged

        If Not IsNumeric(TextBoxX3.Text) Then
            Exit Sub
        End If

        ' Compared as a number through implicit conversion. Text above 10000 still goes on to the
        ' slider after the message.
        If TextBoxX3.Text > 10000 Then
            MessageBox.Show("TDS range 0 - 10000 ppm")
        End If

        ' Unlike pH and temperature, no scaling is applied, so the text converts straight into the
        ' slider value.
        Slider3.Value = TextBoxX3.Text
        LSI_calculation()
    End Sub
    ''''''''''''''''''------------------------'''''''''''''''''''''''''
    Private Sub Slider5_MouseHover(sender As Object, e As EventArgs) Handles Slider5.MouseHover
        ToolTip1.SetToolTip(Me.Slider5, "Calcium Hardness Range 0 - 2000 ppm")
    End Sub
    Private Sub Slider5_ValueChanged(sender As Object, e As EventArgs) Handles Slider5.ValueChanged
        ' Calcium hardness maps one to one between slider and text.
        TextBoxX5.Text = Slider5.Value
        LSI_calculation()
    End Sub
    Private Sub TextBoxX5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX5.KeyPress
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then 'allow only numbers
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then 'allow only backspace
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then 'allow only sapces
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then 'allow only comma
            e.KeyChar = ","

            'allow only one dot
        ElseIf e.KeyChar = "." Then
            If Me.TextBoxX5.Text.IndexOf(".") > -1 Then
                e.Handled = True 'multiple dots are avoided
            End If
        Else
            e.Handled = True 'All other characters are ignored

        End If
    End Sub
    Private Sub TextBoxX5_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX5.MouseHover
        ToolTip1.SetToolTip(Me.TextBoxX5, "Ca Hardness Range 0 - 2000 ppm")
    End Sub
    Private Sub TextBoxX5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX5.TextChanged

        If Not IsNumeric(TextBoxX5.Text) Then
            Exit Sub
        End If

        If TextBoxX5.Text > 2000 Then
            MessageBox.Show("pH range 0 - 2000 ppm")
        End If

        ' A value of 0 here sends LSI_calculation into its blank state, because the natural log of
        ' zero is negative infinity.
        Slider5.Value = TextBoxX5.Text
        LSI_calculation()
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub Slider6_MouseHover(sender As Object, e As EventArgs) Handles Slider6.MouseHover
        ToolTip1.SetToolTip(Me.Slider6, "Total Alkalinity Range 0 - 300 ppm")
    End Sub
    Private Sub Slider6_ValueChanged(sender As Object, e As EventArgs) Handles Slider6.ValueChanged
        ' Total alkalinity maps one to one between slider and text.
        TextBoxX6.Text = Slider6.Value
        LSI_calculation()
    End Sub
    Private Sub TextBoxX6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX6.KeyPress
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then 'allow only numbers
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then 'allow only backspace
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then 'allow only sapces
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then 'allow only comma
            e.KeyChar = ","

            'allow only one dot
        ElseIf e.KeyChar = "." Then
            If Me.TextBoxX6.Text.IndexOf(".") > -1 Then
                e.Handled = True 'multiple dots are avoided
            End If
        Else
            e.Handled = True 'All other characters are ignored

        End If
    End Sub
    Private Sub TextBoxX6_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX6.MouseHover
        ToolTip1.SetToolTip(Me.TextBoxX6, "Total alkalinity Range 0 - 300 ppm")
    End Sub
    Private Sub TextBoxX6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX6.TextChanged

        If Not IsNumeric(TextBoxX6.Text) Then
            Exit Sub
        End If

        If TextBoxX6.Text > 300 Then
            MessageBox.Show("pH range 0 - 300 ppm")
        End If

        Slider6.Value = TextBoxX6.Text
        LSI_calculation()
    End Sub
    Private Sub Slider7_MouseHover(sender As Object, e As EventArgs) Handles Slider7.MouseHover
        ToolTip1.SetToolTip(Me.Slider7, "Temperature Range 0 - 100 C")
    End Sub
    Private Sub Slider7_ValueChanged(sender As Object, e As EventArgs) Handles Slider7.ValueChanged
        ' Temperature is kept in tenths of a degree Celsius, so 253 shows as 25.3.
        TextBoxX7.Text = Slider7.Value / 10
        LSI_calculation()

    End Sub
    Private Sub TextBoxX7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX7.KeyPress
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then 'allow only numbers
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then 'allow only backspace
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then 'allow only sapces
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then 'allow only comma
            e.KeyChar = ","

            'allow only one dot
        ElseIf e.KeyChar = "." Then
            If Me.TextBoxX7.Text.IndexOf(".") > -1 Then
                e.Handled = True 'multiple dots are avoided
            End If
        Else
            e.Handled = True 'All other characters are ignored

        End If
    End Sub
    Private Sub TextBoxX7_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX7.MouseHover
        ToolTip1.SetToolTip(Me.TextBoxX7, "Temperature Range 0 - 100 C")
    End Sub
    Private Sub TextBoxX7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX7.TextChanged

        If Not IsNumeric(TextBoxX7.Text) Then
            Exit Sub
        End If

        If TextBoxX7.Text > 100 Then
            MessageBox.Show("pH range 0 - 100 ppm")
        End If

        ' "25.3" * 10 gives 253, the inverse of the division in Slider7_ValueChanged. The two
        ' scales must match, or each round trip would shift the value.
        Slider7.Value = TextBoxX7.Text * 10
        LSI_calculation()

    End Sub
    ''''''''''''''''''''''''''''''''''''''''''
    Sub LSI_calculation()
        ' CultureVal, like Val, ignores spaces and stops at the first character it cannot read, so
        ' "1 000" reads as 1000 but "1,000" reads as 1. Empty text reads as 0.
        Dim pH = CultureVal(TextBoxX4.Text)
        ' tds is typed Double for the Select Case below; the other locals take their type from
        ' CultureVal.
        Dim tds As Double = CultureVal(TextBoxX3.Text)
        Dim calHard = CultureVal(TextBoxX5.Text)
        Dim TAlk = CultureVal(TextBoxX6.Text)
        Dim tmp_C = CultureVal(TextBoxX7.Text)

        ''**** determing parameters to calculate langiler index*****'
        Dim tmp_F As Double = tmp_C * 9 / 5 + 32
        ' The factor is a cubic in Fahrenheit. For 25 C, tmp_F is 77 and the sum is about -0.228 +
        ' 0.356 + 0.901 - 0.412 ≈ 0.617.
        Dim tempFactor As Double = (-5E-07 * tmp_F ^ 3) + (6.000000000000001E-05 * tmp_F ^ 2) + (0.0117 * tmp_F - 0.4116)
        ' Math.Log is the natural log. 200 ppm gives 0.4341 × 5.298 - 0.3926 ≈ 1.907; 0 ppm gives
        ' negative infinity.
        Dim calciumFactor As Double = (0.4341 * Math.Log(calHard)) - 0.3926
        ' 100 ppm gives 0.4341 × 4.605 - 0.0074 ≈ 1.992.
        Dim alkalinityFactor As Double = (0.4341 * Math.Log(TAlk)) - 0.0074

        '' **** langiliar/Stability index calculation *****''
        Dim lgIndex As Double
        ' The two Case arms cover every real number, so exactly 1000 ppm takes 12.2. Example: pH
        ' 7.5, TDS 500, 25 C, calcium 200 and alkalinity 100 give 7.5 + 0.617 + 1.907 + 1.992 -
        ' 12.1 ≈ -0.08.
        Select Case tds
            Case Is < 1000
                lgIndex = pH + tempFactor + calciumFactor + alkalinityFactor - 12.1
            Case Is >= 1000
                lgIndex = pH + tempFactor + calciumFactor + alkalinityFactor - 12.2
        End Select
        ' Reached whenever hardness or alkalinity is zero, as on startup. It blanks the numbers,
        ' the status text and its colour.
        If Double.IsNegativeInfinity(lgIndex) Then

            LabelX23.Text = ""
            LabelX28.Text = ""
            LabelX29.Text = ""
            LabelX30.Text = ""
            LabelX31.Text = ""
            LabelX23.BackColor = Color.Transparent

            Exit Sub
        End If

        ' "0.##" keeps at most two decimals and drops trailing zeros, so -0.0841 shows as "-0.08"
        ' and 2.0 shows as "2".
        LabelX28.Text = Format(lgIndex, "0.##")
        LabelX29.Text = Format(tempFactor, "0.##")
        LabelX30.Text = Format(calciumFactor, "0.##")
        LabelX31.Text = Format(alkalinityFactor, "0.##")

        ' Cases are tested in order with the inclusive range first, so exactly 0.5 or -0.5 counts
        ' as Balanced, and the -0.08 example lands there. A NaN index matches no case and leaves
        ' the label with its previous text and colours.
        Select Case lgIndex
            Case -0.5 To 0.5
                LabelX23.Text = "Balanced"
                LabelX23.BackColor = Color.LightGreen
                LabelX23.ForeColor = Color.Black

            Case Is > 0.5
                LabelX23.Text = "Scale Forming - Over Saturated"
                LabelX23.BackColor = Color.Blue
                LabelX23.ForeColor = Color.White


            Case Is < -0.5

                LabelX23.Text = "Corrosive - Under Saturated"
                LabelX23.BackColor = Color.Red
                LabelX23.ForeColor = Color.White


        End Select


    End Sub
    ''' <summary>
    ''' The RSI inputs repeat the LSI slider and text pattern but call RSI_calculation instead.
    ''' </summary>
    Private Sub Slider13_MouseHover(sender As Object, e As EventArgs) Handles Slider13.MouseHover
        ToolTip1.SetToolTip(Me.Slider13, "pH Range 0 - 14")
    End Sub
    Private Sub Slider13_ValueChanged(sender As Object, e As EventArgs) Handles Slider13.ValueChanged
        ' pH is again held in hundredths, so 812 shows as 8.12, matching Slider4.
        TextBoxX13.Text = Slider13.Value / 100
        RSI_calculation()
    End Sub
    Private Sub TextBoxX13_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX13.KeyPress
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then 'allow only numbers
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then 'allow only backspace
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then 'allow only sapces
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then 'allow only comma
            e.KeyChar = ","

            'allow only one dot
        ElseIf e.KeyChar = "." Then
            ' Same whole-text dot check as the LSI boxes.
            If Me.TextBoxX13.Text.IndexOf(".") > -1 Then
                e.Handled = True 'multiple dots are avoided
            End If
        Else
            e.Handled = True 'All other characters are ignored

        End If
    End Sub
    Private Sub TextBoxX13_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX13.MouseHover
        ToolTip1.SetToolTip(Me.TextBoxX13, "pH Range 0 - 14")
    End Sub
    Private Sub TextBoxX13_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX13.TextChanged

        If Not IsNumeric(TextBoxX13.Text) Then
            Exit Sub
        End If

        ' Only a warning; the value still reaches Slider13 below.
        If TextBoxX13.Text > 14 Then
            MessageBox.Show("pH range 0 - 14")
        End If

        ' "8.12" * 100 gives 812, the inverse of Slider13_ValueChanged.
        Slider13.Value = TextBoxX13.Text * 100
        RSI_calculation()
    End Sub
    ''''''''''''''''''------------------------'''''''''''''''''''''''''
    Private Sub Slider11_MouseHover(sender As Object, e As EventArgs) Handles Slider11.MouseHover
        ToolTip1.SetToolTip(Me.Slider11, "TDS Range 0 - 10000 ppm")
    End Sub
    Private Sub Slider11_ValueChanged(sender As Object, e As EventArgs) Handles Slider11.ValueChanged
        ' TDS for RSI maps one to one, like Slider3.
        TextBoxX11.Text = Slider11.Value
        RSI_calculation()
    End Sub
    Private Sub TextBoxX11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX11.KeyPress
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then 'allow only numbers
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then 'allow only backspace
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then 'allow only sapces
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then 'allow only comma
            e.KeyChar = ","

            'allow only one dot
        ElseIf e.KeyChar = "." Then
            If Me.TextBoxX11.Text.IndexOf(".") > -1 Then
                e.Handled = True 'multiple dots are avoided
            End If
        Else
            e.Handled = True 'All other characters are ignored

        End If
    End Sub
    Private Sub TextBoxX11_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX11.MouseHover
        ToolTip1.SetToolTip(Me.TextBoxX11, "TDS Range 0 - 10000 ppm")
    End Sub
    Private Sub TextBoxX11_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX11.TextChanged

        If Not IsNumeric(TextBoxX11.Text) Then
            Exit Sub
        End If
        If TextBoxX11.Text > 10000 Then
            MessageBox.Show("TDS range 0 - 10000 ppm")
        End If

        ' Unscaled, so the text converts straight into the slider value.
        Slider11.Value = TextBoxX11.Text
        RSI_calculation()
    End Sub
    ''''''''''''''''''------------------------'''''''''''''''''''''''''
    Private Sub Slider10_MouseHover(sender As Object, e As EventArgs) Handles Slider10.MouseHover
        ToolTip1.SetToolTip(Me.Slider10, "Calcium Hardness Range 0 - 2000 ppm")
    End Sub
    Private Sub Slider10_ValueChanged(sender As Object, e As EventArgs) Handles Slider10.ValueChanged
        ' Calcium hardness for RSI maps one to one between slider and text.
        TextBoxX10.Text = Slider10.Value
        RSI_calculation()
    End Sub
    Private Sub TextBoxX10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX10.KeyPress
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then 'allow only numbers
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then 'allow only backspace
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then 'allow only sapces
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then 'allow only comma
            e.KeyChar = ","

            'allow only one dot
        ElseIf e.KeyChar = "." Then
            If Me.TextBoxX10.Text.IndexOf(".") > -1 Then
                e.Handled = True 'multiple dots are avoided
            End If
        Else
            e.Handled = True 'All other characters are ignored

        End If
    End Sub
    Private Sub TextBoxX10_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX10.MouseHover
        ToolTip1.SetToolTip(Me.TextBoxX10, "Ca Hardness Range 0 - 2000 ppm")
    End Sub
    Private Sub TextBoxX10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX10.TextChanged

        If Not IsNumeric(TextBoxX10.Text) Then
            Exit Sub
        End If

        ' Only a warning; the value above 2000 still goes on to Slider10.
        If TextBoxX10.Text > 2000 Then
            MessageBox.Show("Calcium Hardness range 0 - 2000 ppm")
        End If

        Slider10.Value = TextBoxX10.Text
        RSI_calculation()
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub Slider9_MouseHover(sender As Object, e As EventArgs) Handles Slider9.MouseHover
        ' This alkalinity input is described with a 0 - 500 ppm range, wider than the 300 ppm
        ' given for Slider6.
        ToolTip1.SetToolTip(Me.Slider9, "Total Alkalinity Range 0 - 500 ppm")
    End Sub
    Private Sub Slider9_ValueChanged(sender As Object, e As EventArgs) Handles Slider9.ValueChanged
        ' Alkalinity maps one to one into TextBoxX9 before RSI_calculation runs.
        TextBoxX9.Text = Slider9.Value
        RSI_calculation()

    End Sub
End Class
