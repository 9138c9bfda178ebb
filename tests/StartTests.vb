''' <summary>
''' Runs the program's own entry point on the test thread and watches the open forms with a timer
''' while Application.Run blocks. Sub Main shows the splash until its 1000 ms timer ticks, then runs
''' the main window. The test closes that window through Label2, which ends the run.
''' </summary>
Public Class StartTests

    <Fact>
    Sub Main_shows_the_splash_then_the_Langelier_page_with_every_input_zero_and_X_closes_the_program()
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Dim splashSeen As Boolean, mainAfter As Long = -1
        Dim pageShown As Boolean, inputs As New List(Of String)
        ' A Forms timer ticks inside both message loops in turn, the splash's and then the main
        ' window's.
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If TypeOf open Is WCal2018.wcspalsh AndAlso open.Visible Then splashSeen = True
                    If TypeOf open Is WCal2018.WC2018 AndAlso open.Visible Then
                        ' Stops at once, so the checks and the closing click happen only once.
                        poll.Stop()
                        mainAfter = watch.ElapsedMilliseconds
                        Dim slider = Find(Of PageSlider)(open, "PageSlider1")
                        ' The first page must lie wholly within the slider's client area, that is,
                        ' in view.
                        pageShown = slider.ClientRectangle.Contains(Find(Of PageSliderPage)(open, "PageSliderPage1").Bounds)
                        For Each box In Boxes
                            inputs.Add(Text(open, box))
                        Next
                        ' Clicking Label2 must end Application.Run, so that Invoke returns.
                        Click(open, "Label2")
                        Exit For
                    End If
                Next
                ' If the window never shows up, exiting after 15 s lets Invoke return, and the
                ' assertions then fail.
                If watch.ElapsedMilliseconds > 15000 Then Application.Exit()
            End Sub
        poll.Start()

        GetType(WCal2018.WC2018).Assembly.EntryPoint.Invoke(Nothing, Nothing)

        Assert.True(splashSeen)
        ' The lower bound of 900 leaves some slack below the splash timer's 1000 ms.
        Assert.InRange(mainAfter, 900, 15000)
        Assert.True(pageShown)
        Assert.All(inputs, Sub(value) Assert.Equal("0", value))
        Assert.Empty(Application.OpenForms)
    End Sub

End Class
