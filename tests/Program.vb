Imports System.Threading

Friend Module Program

    Function Main(ByVal args As String()) As Integer
        Dim result As Integer = Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        ' After the run the console runner starts a task that waits with Task.Delay before it ends the
        ' process; if Main returns while that task is still creating its timer, Mono aborts at shutdown.
        Thread.Sleep(500)
        Return result
    End Function

End Module
