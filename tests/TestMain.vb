' The tests' entry point: runs xunit's console runner as its generated one does, then waits
' a moment so that the runner's exit watchdog has made its timer before Mono shuts down;
' Mono 6.8 aborts when it shuts down while that timer is being made.
Friend Module TestMain
    Function Main(ByVal args As String()) As Integer
        Dim result As Integer = Xunit.Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        Threading.Thread.Sleep(200)
        Return result
    End Function
End Module
