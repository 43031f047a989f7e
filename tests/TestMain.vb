' The test exe's own entry point, in place of the one xunit.v3 generates. After a run, xunit's
' runner queues a watchdog that starts a timer; when Mono shuts down while that timer is being
' made, Mono aborts (exit 134) although every test passed. Main gives it that moment first.
Friend Module TestMain
    Function Main(args As String()) As Integer
        Dim result = Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        Threading.Thread.Sleep(200)
        Return result
    End Function
End Module
