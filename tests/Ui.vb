Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens a real WC2018 window and reaches its controls by name, raising their events as a user
''' would, since the handlers are Private.
''' </summary>
Module Ui

    ''' <summary>Every input box of the three calculators.</summary>
    Friend ReadOnly Boxes As String() = {"TextBoxX1", "TextBoxX2", "TextBoxX3", "TextBoxX4", "TextBoxX5", "TextBoxX6", "TextBoxX7", "TextBoxX8", "TextBoxX9", "TextBoxX10", "TextBoxX11", "TextBoxX13"}

    ''' <summary>Opens the window with the thread's culture set to culture, as a user's system would set it.</summary>
    Function Open(Optional culture As String = "en-US") As WCal2018.WC2018
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)
        Dim form As New WCal2018.WC2018
        form.Show()
        Return form
    End Function

    Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Function Text(form As Form, name As String) As String
        Return Find(Of Control)(form, name).Text
    End Function

    ''' <summary>The numbers as the current culture writes them: "." stands for its decimal separator.</summary>
    Function Local(ParamArray numbers() As String) As String()
        Return numbers.Select(Function(n) n.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)).ToArray()
    End Function

    Sub Type(form As Form, ParamArray boxesAndValues() As String)
        For i As Integer = 0 To boxesAndValues.Length - 1 Step 2
            Find(Of TextBoxX)(form, boxesAndValues(i)).Text = boxesAndValues(i + 1)
        Next
    End Sub

    ''' <summary>Calls the control's protected On… method, as Windows Forms does for user input.</summary>
    Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Sub Click(form As Form, name As String)
        Raise(Find(Of Control)(form, name), "OnClick", EventArgs.Empty)
    End Sub

    Function Mouse(x As Integer, y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
    End Function

    Function Key(form As Form, box As String, c As Char) As Boolean
        Dim e As New KeyPressEventArgs(c)
        Raise(Find(Of TextBoxX)(form, box), "OnKeyPress", e)
        Return e.Handled
    End Function

    ''' <summary>A component of the form, such as ToolTip1, that its Controls do not hold.</summary>
    Function Part(Of T)(form As Form, name As String) As T
        Return CType(form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form), T)
    End Function

End Module
