''' <summary>
''' The test exe's start, in place of the one xunit writes.
''' </summary>
Friend Module Program
    Function Main(ByVal args As String()) As Integer
        Dim result As Integer = Xunit.Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        ' The runner leaves a timer starting on the thread pool: Mono can crash if it shuts down while that starts.
        Threading.Thread.Sleep(500)
        Return result
    End Function
End Module
