' Starts the xunit runner itself: the entry point that xunit generates returns while
' a check for leftover threads is still starting on the thread pool, and Mono can
' abort at exit when it does.
Module Program

    Function Main(ByVal args As String()) As Integer
        Using runner As New Runner.InProc.SystemConsole.ConsoleRunner(args)
            Return runner.EntryPoint().GetAwaiter().GetResult()
        End Using
    End Function

End Module
