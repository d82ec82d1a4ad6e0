''' <summary>
''' Runs the tests with xunit's console runner, then ends the process at once. After a clean run, Mono's own exit
''' sometimes aborts or hangs: in the timer that the runner starts as it returns, or in GDI+ finalizers run after GDI+ shut down.
''' </summary>
Friend Module Program
    Private Declare Sub EndProcess Lib "libc" Alias "_exit" (ByVal status As Integer)

    Function Main(args As String()) As Integer
        Dim result = Xunit.Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        Console.Out.Flush()
        EndProcess(result)
        Return result
    End Function
End Module
