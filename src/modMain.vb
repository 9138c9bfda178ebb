Module modMain

    ''' <summary>
    ''' Shows the splash until its Timer1 ticks (Interval 1000), then runs the main window.
    ''' </summary>
    Sub Main()
        Dim splash As New wcspalsh
        AddHandler splash.Timer1.Tick, Sub() splash.Close()
        splash.Timer1.Start()
        Application.Run(splash)
        Application.Run(New WC2018)
    End Sub

End Module
