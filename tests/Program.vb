' Runs this assembly's tests in-process with no arguments, so MainWin starts as a user starts it.
Module Program
    Function Main() As Integer
        ' A fault in an event handler fails its test instead of opening an error dialog.
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
        Dim failed As Integer = 0
        Dim passed As Integer = 0
        Dim finished As New Threading.ManualResetEvent(False)
        Using runner As AssemblyRunner = AssemblyRunner.WithoutAppDomain(GetType(Program).Assembly.Location)
            runner.OnTestPassed = Sub(info) Threading.Interlocked.Increment(passed)
            runner.OnTestFailed = Sub(info)
                                      Threading.Interlocked.Increment(failed)
                                      Console.WriteLine("FAIL " & info.TestDisplayName & ": " & info.ExceptionMessage & vbLf & info.ExceptionStackTrace)
                                  End Sub
            runner.OnExecutionComplete = Sub(info) finished.Set()
            runner.Start()
            finished.WaitOne()
            While runner.Status <> AssemblyRunnerStatus.Idle
                Threading.Thread.Sleep(100)
            End While
        End Using
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed > 0 Or passed = 0, 1, 0)
    End Function
End Module
