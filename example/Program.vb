''' <summary>
''' Shows the splash screen as Mini EB does while it starts, then closes it after about three seconds.
''' </summary>
Module Program
    Sub Main()
        Dim splash As New SplashScreen1()
        Dim timer As New Timer With {.Interval = 3000}
        AddHandler timer.Tick, Sub() splash.Close()
        timer.Start()
        Application.Run(splash)
    End Sub
End Module
