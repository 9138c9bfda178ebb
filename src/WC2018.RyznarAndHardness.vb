Imports System.Math
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Public Class WC2018
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets through digits, backspace, space, comma and a single period. Any other key is
    ''' swallowed by setting Handled. A period is refused once the text already holds one.
    ''' </summary>
    Private Sub TextBoxX9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX9.KeyPress
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then
            e.KeyChar = ","
        ElseIf e.KeyChar = "." Then
            If TextBoxX9.Text.IndexOf(".") > -1 Then e.Handled = True
        Else : e.Handled = True
        End If
    End Sub

    Private Sub TextBoxX9_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX9.MouseHover
        ToolTip1.SetToolTip(TextBoxX9, "Total alkalinity Range 0 - 500 ppm")
    End Sub

    ''' <summary>
    ''' Text that is no number yet, such as empty text or a lone period, exits before any
    ''' conversion. Text &gt; 500 compares as numbers because the text is converted to Double.
    ''' </summary>
    Private Sub TextBoxX9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX9.TextChanged
        If Not IsNumeric(TextBoxX9.Text) Then
            Exit Sub
        ElseIf TextBoxX9.Text > 500 Then
            MessageBox.Show("Total alkalinity range 0 - 500 ppm")
        End If
        ' Slider9 has no tenths scaling, so CInt rounds the entry to whole ppm. For example, 120.6
        ' becomes 121.
        Slider9.Value = CInt(TextBoxX9.Text)
        Call RSI_calculation()
    End Sub

    Private Sub Slider8_MouseHover(sender As Object, e As EventArgs) Handles Slider8.MouseHover
        ToolTip1.SetToolTip(Slider8, "Temperature Range 0 - 100 C")
    End Sub

    ''' <summary>
    ''' The slider holds tenths, so 253 shows as "25.3". Setting the text fires
    ''' TextBoxX8_TextChanged, which writes CInt(25.3 * 10) = 253 back. That is the same value, so
    ''' the pair settles.
    ''' </summary>
    Private Sub Slider8_ValueChanged(sender As Object, e As EventArgs) Handles Slider8.ValueChanged
        TextBoxX8.Text = Slider8.Value / 10
        Call RSI_calculation()
    End Sub


    ''' <summary>
    ''' Same key filter as TextBoxX9_KeyPress.
    ''' </summary>
    Private Sub TextBoxX8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX8.KeyPress
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then
            e.KeyChar = ","
        ElseIf e.KeyChar = "." Then
            If TextBoxX8.Text.IndexOf(".") > -1 Then e.Handled = True
        Else : e.Handled = True
        End If
    End Sub

    Private Sub TextBoxX8_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX8.MouseHover
        ToolTip1.SetToolTip(TextBoxX8, "Temperature Range 0 - 100 C")
    End Sub

    Private Sub TextBoxX8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX8.TextChanged
        If Not IsNumeric(TextBoxX8.Text) Then
            Exit Sub
        ElseIf TextBoxX8.Text > 100 Then
            MessageBox.Show("pH range 0 - 100 ppm")
        End If
        ' The text is in whole units and the slider in tenths: 25.3 becomes 253. This handler and
        ' Slider8_ValueChanged both rerun RSI_calculation.
        Slider8.Value = CInt(TextBoxX8.Text * 10)
        Call RSI_calculation()
    End Sub
    ''' <summary>
    ''' Val for a number that the current culture writes: its decimal separator reads as a period,
    ''' so "7,5" is 7.5 where that separator is a comma. Empty text reads as 0.
    ''' </summary>
    Private Function CultureVal(text As String) As Double
        Return Val(text.Replace(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator, "."))
    End Function

    ''' <summary>
    ''' Computes pHs from TDS, calcium hardness, alkalinity and temperature, then two index values
    ''' and four verdict labels. The pH from TextBoxX13 enters only the index values, not pHs.
    ''' </summary>
    Sub RSI_calculation()
        Dim pHs, S, A, B, C, tds, calHard, TAlk, pH, tmp_C, lsi, ri As Double
        ' CultureVal gives 0 for empty text and reads only the leading number, so a half-typed box
        ' yields a number instead of throwing.
        pH = CultureVal(TextBoxX13.Text)
        tds = CultureVal(TextBoxX11.Text)
        calHard = CultureVal(TextBoxX10.Text)
        TAlk = CultureVal(TextBoxX9.Text)
        tmp_C = CultureVal(TextBoxX8.Text)

        ' Each term takes a base-10 log as Log(x)/Log(10). With TDS, calcium hardness and alkalinity
        ' at 100 and 25 C, A is 0.1, B about 2.088, C 1.6 and S 2, so pHs is about 7.89.
        A = ((Log(tds) / Log(10) - 1) / 10)
        ' Adding 273 turns the temperature from Celsius into kelvin before the log.
        B = ((-13.12 * (Log(tmp_C + 273) / Log(10))) + 34.55)
        C = Log(calHard) / Log(10) - 0.4
        S = Log(TAlk) / Log(10)
        pHs = (9.3 + A + B) - (C + S)
        ' A zero TDS, calcium hardness or alkalinity gives an infinite log. TDS and calcium hardness
        ' both zero give infinity minus infinity, which is NaN. In either case every result label is
        ' emptied and the method stops before formatting, but the label colours are kept.
        If Double.IsNaN(pHs) Then
            LabelX32.Text = ""
            LabelX55.Text = ""
            LabelX54.Text = ""
            LabelX36.Text = ""
            LabelX33.Text = ""
            LabelX34.Text = ""
            LabelX35.Text = ""
            Exit Sub
        End If
        If Double.IsInfinity(pHs) Then
            LabelX32.Text = ""
            LabelX55.Text = ""
            LabelX54.Text = ""
            LabelX36.Text = ""
            LabelX33.Text = ""
            LabelX34.Text = ""
            LabelX35.Text = ""
            Exit Sub
        End If

        ' "#.##" drops a leading zero, so 0.5 shows as ".5".
        LabelX35.Text = Format(pHs, "#.##")
        ' With pHs 7.89 and pH 7, this gives 2 × 7.89 − 7 = 8.78.
        LabelX34.Text = Format((pHs * 2) - pH, "0.##")
        ' Format returns rounded text that converts back into lsi, so lsi carries at most two
        ' decimals. Values within 0.005 of zero become exactly 0 and reach the neutral cases
        ' below. With the same numbers, lsi is −0.89.
        lsi = Format(pH - pHs, "0.##")
        ' ri is read back from the label text, so both verdicts on it follow the rounded value
        ' shown on screen.
        ri = CDbl(LabelX34.Text)
        LabelX33.Text = CStr(lsi)
        ' Grazina atgal ciklu mastelio ir korozijos balais
        Select Case ri
            ' LabelX32 and LabelX36 grade the same ri on different scales. At 8.78 they read
            ' "Water is very aggressive" and "Heavy corrosion".
            Case Is <= 5.5 : LabelX32.Text = "Heavy scale will form" : LabelX32.BackColor = Color.DarkBlue : LabelX32.ForeColor = Color.White
            Case 5.51 To 6.2 : LabelX32.Text = "Scale will form" : LabelX32.BackColor = Color.LightBlue : LabelX32.ForeColor = Color.Black
            Case 6.21 To 6.8 : LabelX32.Text = "No difficulties" : LabelX32.BackColor = Color.Green : LabelX32.ForeColor = Color.White
            Case 6.81 To 8.5 : LabelX32.Text = "Water is aggressive" : LabelX32.BackColor = Color.DarkGray : LabelX32.ForeColor = Color.Black
            Case Is > 8.5 : LabelX32.Text = "Water is very aggressive" : LabelX32.BackColor = Color.Black : LabelX32.ForeColor = Color.White
        End Select
        Select Case ri
            Case Is < 4 : LabelX36.Text = "Not Applied" : LabelX36.BackColor = Color.Transparent : LabelX36.ForeColor = Color.White
            Case 4 To 5 : LabelX36.Text = "Heavy scale" : LabelX36.BackColor = Color.Black : LabelX36.ForeColor = Color.White
            Case 5.01 To 6 : LabelX36.Text = "Light scale" : LabelX36.BackColor = Color.DarkGray : LabelX36.ForeColor = Color.Black
            Case 6.01 To 7 : LabelX36.Text = "Little scale or corrosion" : LabelX36.BackColor = Color.LightGray : LabelX36.ForeColor = Color.Black
            Case 7.01 To 7.5 : LabelX36.Text = "Corrosion significant" : LabelX36.BackColor = Color.LightBlue : LabelX36.ForeColor = Color.Black
            Case 7.51 To 9 : LabelX36.Text = "Heavy corrosion" : LabelX36.BackColor = Color.Blue : LabelX36.ForeColor = Color.White
            Case Is > 9 : LabelX36.Text = "Corrosion intolerable" : LabelX36.BackColor = Color.Red : LabelX36.ForeColor = Color.White
        End Select
        Select Case lsi
            ' Only the sign of lsi matters here. For example, −0.89 reads as under saturated, on
            ' red.
            Case Is < 0 : LabelX55.Text = "Under Saturated water with respect to calcium carbonate." : LabelX55.BackColor = Color.Red : LabelX55.ForeColor = Color.White
            Case Is = 0 : LabelX55.Text = "Water is considered to be neutral. Neither scale-forming nor scale removing." : LabelX55.BackColor = Color.Green : LabelX55.ForeColor = Color.White
            Case Is > 0 : LabelX55.Text = "Supersaturated water with respect to calcium carbonate / scale forming may occur." : LabelX55.BackColor = Color.Blue : LabelX55.ForeColor = Color.White
        End Select
        Select Case lsi
            ' Cases are tried in order, so anything beyond ±2 shows "NA" before the ranges below
            ' are tested. lsi −0.89 falls in the first range and reads "Serious corrosion".
            Case Is < -2 : LabelX54.Text = "NA" : LabelX54.BackColor = Color.Transparent : LabelX54.ForeColor = Color.Black
            Case Is > 2 : LabelX54.Text = "NA" : LabelX54.BackColor = Color.Transparent : LabelX54.ForeColor = Color.Black
            Case -2 To -0.4999999 : LabelX54.Text = "Serious corrosion" : LabelX54.BackColor = Color.Red : LabelX54.ForeColor = Color.White
            Case -0.5 To -0.000001 : LabelX54.Text = "Slightly corrosion but non-scale forming" : LabelX54.BackColor = Color.Orange : LabelX54.ForeColor = Color.Black
            Case 0 : LabelX54.Text = "Balanced but pitting corrosion possible" : LabelX54.BackColor = Color.LightGreen : LabelX54.ForeColor = Color.Black
            Case 0.000001 To 0.5 : LabelX54.Text = "Slightly scale forming and corrosive" : LabelX54.BackColor = Color.Tomato : LabelX54.ForeColor = Color.White
            Case 0.500001 To 2 : LabelX54.Text = "Scale forming but non corrosive" : LabelX54.BackColor = Color.Blue : LabelX54.ForeColor = Color.White
        End Select
    End Sub

    ''' <summary>
    ''' Writing 0 fires each box's TextChanged. The X1, X2, X8 and X9 handlers move their sliders,
    ''' and X8 and X9 rerun RSI_calculation. Once TDS, calcium hardness and alkalinity are zero,
    ''' the NaN or infinity branch empties the index labels.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBoxX1.Text = 0
        TextBoxX2.Text = 0
        TextBoxX8.Text = 0
        TextBoxX9.Text = 0
        TextBoxX10.Text = 0
        TextBoxX11.Text = 0
        TextBoxX13.Text = 0
        TextBoxX3.Text = 0
        TextBoxX4.Text = 0
        TextBoxX5.Text = 0
        TextBoxX6.Text = 0
        TextBoxX7.Text = 0
        ' The emptying branches in RSI_calculation keep the old back colours, so they are reset
        ' here.
        LabelX23.BackColor = Color.Transparent
        LabelX36.BackColor = Color.Transparent
        LabelX32.BackColor = Color.Transparent
        LabelX55.BackColor = Color.Transparent
        LabelX54.BackColor = Color.Transparent
        LabelX8.BackColor = Color.Transparent
        LabelX5.BackColor = Color.Transparent
    End Sub

    Private Sub Button1_Enter(sender As Object, e As EventArgs) Handles Button1.Enter
        Button1.ForeColor = Color.White
    End Sub

    Private Sub Slider2_MouseHover(sender As Object, e As EventArgs) Handles Slider2.MouseHover
        ToolTip1.SetToolTip(Slider2, "Magnesium ion concentration Range 0 - 500 ppm")
    End Sub

    ''' <summary>
    ''' Same tenths round trip as Slider8: 123 shows "12.3" and writes 123 back.
    ''' </summary>
    Private Sub Slider2_ValueChanged(sender As Object, e As EventArgs) Handles Slider2.ValueChanged
        TextBoxX2.Text = Slider2.Value / 10
        Call hardness_calculator()
    End Sub

    Private Sub Slider1_MouseHover(sender As Object, e As EventArgs) Handles Slider1.MouseHover
        ToolTip1.SetToolTip(Slider1, "Calcium ion concentration Range 0 - 1000 mg/l")
    End Sub

    Private Sub Slider1_ValueChanged(sender As Object, e As EventArgs) Handles Slider1.ValueChanged
        TextBoxX1.Text = Slider1.Value / 10
        Call hardness_calculator()
    End Sub

    ''' <summary>
    ''' Same key filter as TextBoxX9_KeyPress.
    ''' </summary>
    Private Sub TextBoxX1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX1.KeyPress
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then
            e.KeyChar = ","
        ElseIf e.KeyChar = "." Then
            If TextBoxX1.Text.IndexOf(".") > -1 Then e.Handled = True
        Else : e.Handled = True
        End If
    End Sub

    Private Sub TextBoxX1_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX1.MouseHover
        ToolTip1.SetToolTip(TextBoxX1, "Calcium ion concentration Range 0 - 1000 mg/l")
    End Sub

    Private Sub TextBoxX1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX1.TextChanged
        If Not IsNumeric(TextBoxX1.Text) Then
            Exit Sub
        ElseIf TextBoxX1.Text > 1000 Then
            MessageBox.Show("Ca Hardness range 0 - 1000 mg/l")
        End If
        ' Hardness is not computed here. It runs from Slider1_ValueChanged once the slider value
        ' changes.
        Slider1.Value = CInt(TextBoxX1.Text * 10)
    End Sub


    ''' <summary>
    ''' Same key filter as TextBoxX9_KeyPress.
    ''' </summary>
    Private Sub TextBoxX2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxX2.KeyPress
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ControlChars.Back Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = " " Then
            e.KeyChar = " "
        ElseIf e.KeyChar = "," Then
            e.KeyChar = ","
        ElseIf e.KeyChar = "." Then
            If TextBoxX2.Text.IndexOf(".") > -1 Then e.Handled = True
        Else : e.Handled = True
        End If
    End Sub

    Private Sub TextBoxX2_MouseHover(sender As Object, e As EventArgs) Handles TextBoxX2.MouseHover
        ToolTip1.SetToolTip(TextBoxX2, "Magnesium ion concentration Range 0 - 500 ppm")
    End Sub

    Private Sub TextBoxX2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX2.TextChanged
        If Not IsNumeric(TextBoxX2.Text) Then
            Exit Sub
        ElseIf TextBoxX2.Text > 500 Then
            MessageBox.Show("Ca Hardness range 0 - 500 mg/l")
        End If
        ' As with Slider1, hardness is recalculated only through Slider2_ValueChanged.
        Slider2.Value = CInt(TextBoxX2.Text * 10)
    End Sub


    ''' <summary>
    ''' Total hardness is 2.5 × Ca + 4.1 × Mg. Ca 40 and Mg 10 give 100 + 41 = 141 mg/l, which is
    ''' "Hard Water".
    ''' </summary>
    Sub hardness_calculator()
        Dim ca, mg, total_hardness As Double
        ' bendros kietumo istrepimo schema
        ca = CultureVal(TextBoxX1.Text) '  kalcio koncentracija miligramai/litre
        mg = CultureVal(TextBoxX2.Text)
        total_hardness = (2.5 * ca) + (4.1 * mg)
        LabelX5.Text = total_hardness & "  " & "mg/l"
        ' The first matching case wins, so exactly 60 is Soft and exactly 120 is Moderately Hard.
        Select Case total_hardness
            Case 0 To 60 : LabelX8.Text = "Soft Water" : LabelX8.BackColor = Color.LightBlue : LabelX8.ForeColor = Color.Black
            Case 60.001 To 120 : LabelX8.Text = "Moderately Hard Water" : LabelX8.BackColor = Color.Cyan : LabelX8.ForeColor = Color.Black
            Case 120.001 To 180 : LabelX8.Text = "Hard Water" : LabelX8.BackColor = Color.Blue : LabelX8.ForeColor = Color.White
            Case Is > 180 : LabelX8.Text = "Very Hard Water" : LabelX8.BackColor = Color.DarkBlue : LabelX8.ForeColor = Color.White
        End Select
    End Sub


    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Application.Exit()
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' The path is built from the executable's folder, not the working directory, so the help
        ' file is found wherever the tool is started from.
        Process.Start(Application.StartupPath & "\WCal Help.chm")
    End Sub


    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        ' A form must have TopLevel False before it can be added to another control's Controls.
        ' WinForms refuses a top-level control as a child.
        aboutfrm.TopLevel = False
        Panel2.Controls.Add(aboutfrm)
        PageSlider1.Visible = False
        aboutfrm.Location = New Point(50, 50)
        aboutfrm.Show()
    End Sub


    Private Sub Panel4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        If IsFormBeingDragged Then
            Dim tempPoint As Point = New Point

            ' The form moves by the cursor's offset from the press point. The control moves with
            ' the form, so that offset returns to zero and the grab point stays under the cursor.
            ' For example, a press at X 10 and a move at X 14 shifts the form 4 pixels right.
            tempPoint.X = Me.Location.X + (e.X - MouseDownX)
            tempPoint.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = tempPoint
        End If
    End Sub

    ''' <summary>
    ''' Only a left-button release ends the drag, matching the left-button press that began it.
    ''' </summary>
    Private Sub Panel4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub


    ''' <summary>
    ''' Same drag start as Panel4, in Label11's coordinates.
    ''' </summary>
    Private Sub Label11_MouseDown(sender As Object, e As MouseEventArgs) Handles Label11.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub Label11_MouseMove(sender As Object, e As MouseEventArgs) Handles Label11.MouseMove
        If IsFormBeingDragged Then
            Dim tempPoint As Point = New Point
            tempPoint.X = Me.Location.X + (e.X - MouseDownX)
            tempPoint.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = tempPoint
        End If
    End Sub

    Private Sub Label11_MouseUp(sender As Object, e As MouseEventArgs) Handles Label11.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    ''' <summary>
    ''' Same drag start as Panel4, in PictureBox1's coordinates.
    ''' </summary>
    Private Sub Picturebox1_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub Picturebox1_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseMove
        If IsFormBeingDragged Then
            Dim tempPoint As Point = New Point
            tempPoint.X = Me.Location.X + (e.X - MouseDownX)
            tempPoint.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = tempPoint
        End If
    End Sub

    Private Sub Picturebox1_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub


End Class
