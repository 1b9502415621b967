' Runs each Public Sub of the modules named ...Tests, with the stand-in units started in-process,
' and ends with "N passed, N failed" (exit code 1 on a failure).
Module Harness
    Sub Main()
        Units.Start("127.0.1.11-13", "127.0.2.11-14")
        Dim passed, failed As Integer
        For Each test In GetType(Harness).Assembly.GetTypes().Where(Function(t) t.Name.EndsWith("Tests")).SelectMany(Function(t) t.GetMethods(BindingFlags.Public Or BindingFlags.Static))
            Try
                test.Invoke(Nothing, Nothing)
                passed += 1
            Catch ex As TargetInvocationException
                failed += 1
                Console.WriteLine("FAILED " & test.Name & ": " & ex.InnerException.Message)
            End Try
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Environment.Exit(If(failed > 0, 1, 0))
    End Sub

    ''' <summary>The screen as Sub Main makes it, shown.</summary>
    Function Opened(ByVal name As String) As Object
        Dim form As Form = Start.Screen(name)
        form.Show()
        Return form
    End Function

    Sub Check(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception(what)
    End Sub
End Module
