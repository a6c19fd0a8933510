Imports System.IO
Imports System.Reflection
Imports NUnit.Framework.Api
Imports NUnit.Framework.Interfaces
Imports NUnit.Framework.Internal

''' <summary>Runs every test of this assembly on one STA thread and prints
''' "N passed, N failed, N skipped"; exits 1 on a failure or when nothing passed.</summary>
Public Module Runner
    ''' <summary>
    ''' The runner thread is STA, and zero test workers keeps the tests on it, as the WinForms
    ''' controls under test require.
    ''' </summary>
    <STAThread>
    Public Function Main(ByVal args As String()) As Integer
        Dim out As TextWriter = Console.Out
        Dim runner As New NUnitTestAssemblyRunner(New DefaultTestAssemblyBuilder())
        Dim settings As New Dictionary(Of String, Object) From {{"NumberOfTestWorkers", 0}}
        runner.Load(Assembly.GetExecutingAssembly(), settings)
        Dim filter As ITestFilter = TestFilter.Empty
        ' An argument is used as a regular expression matched against test names, so only matching
        ' tests run.
        If args.Length > 0 Then filter = TestFilter.FromXml("<filter><test re=""1"">" & args(0) & "</test></filter>")
        Dim result As ITestResult = runner.Run(New Listener(out), filter)
        ' Console.Out is restored to the writer saved before the run, so the summary reaches the
        ' real console even if the run left it redirected.
        Console.SetOut(out)
        out.WriteLine("{0} passed, {1} failed, {2} skipped", result.PassCount, result.FailCount, result.SkipCount)
        ' The exit code is 1 on any failure and also when nothing passed, as with a filter that
        ' matched no test.
        Return If(result.FailCount > 0 OrElse result.PassCount = 0, 1, 0)
    End Function

    Private Class Listener
        Implements ITestListener

        Private ReadOnly out As TextWriter

        Public Sub New(ByVal out As TextWriter)
            Me.out = out
        End Sub

        Public Sub TestStarted(ByVal test As ITest) Implements ITestListener.TestStarted
        End Sub

        Public Sub TestFinished(ByVal result As ITestResult) Implements ITestListener.TestFinished
            ' Suite-level results are skipped, so one line is printed per test case.
            If result.Test.IsSuite Then Return
            out.WriteLine("{0} {1}", result.ResultState.Status.ToString().ToUpper(), result.Test.FullName)
            ' Message and stack trace are printed only for failures.
            If result.FailCount > 0 Then out.WriteLine(result.Message & result.StackTrace)
        End Sub

        Public Sub TestOutput(ByVal output As TestOutput) Implements ITestListener.TestOutput
        End Sub

        Public Sub SendMessage(ByVal message As TestMessage) Implements ITestListener.SendMessage
        End Sub
    End Class
End Module
