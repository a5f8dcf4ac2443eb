''' <summary>
''' The test exe's entry point. When Main returns, Mono aborts the xunit runner's watchdog thread
''' and now and then crashes doing so; Environment.Exit ends the process without that abort.
''' </summary>
Module TestMain

    Sub Main(ByVal args As String())
        Environment.Exit(Xunit.Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult())
    End Sub

End Module
