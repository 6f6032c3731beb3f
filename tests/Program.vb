'NUnit の [Test] が付いたメソッドを順に実行し、最後に「N passed, N failed」を出すだけのランナーです。
Module Program

    <STAThread()> _
    Function Main() As Integer
        Dim passed As Integer = 0
        Dim failed As Integer = 0
        ' Scans every type in this assembly and makes a new instance for each test, so any public
        ' [Test] method runs.
        For Each t As Type In GetType(Program).Assembly.GetTypes()
            For Each m As MethodInfo In t.GetMethods()
                If m.GetCustomAttributes(GetType(TestAttribute), False).Length = 0 Then Continue For
                Try
                    ' Each test runs inside its own NUnit isolated execution context.
                    Using New NUnit.Framework.Internal.TestExecutionContext.IsolatedContext()
                        m.Invoke(Activator.CreateInstance(t), Nothing)
                    End Using
                    passed += 1
                    Console.WriteLine("PASS " & t.Name & "." & m.Name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & t.Name & "." & m.Name & ": " & ex.InnerException.Message)
                End Try
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        ' Exit code 1 if any test failed, 0 otherwise.
        Return If(failed = 0, 0, 1)
    End Function
End Module
