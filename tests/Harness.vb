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

    ''' <summary>
    ''' Starts the program on screen as Sub Main does and closes the screen while button's walk runs;
    ''' when the program has not ended ten seconds later, the run fails.
    ''' </summary>
    Sub ClosingDuringTheWalkEndsTheProgram(ByVal screen As String, ByVal button As String)
        Dim ended As Boolean
        Dim watchdog As New System.Threading.Thread(Sub()
                                                        System.Threading.Thread.Sleep(10000)
                                                        If ended Then Return
                                                        Console.WriteLine("FAILED " & screen & ": closed during the walk, the program did not end")
                                                        Environment.Exit(1)
                                                    End Sub) With {.IsBackground = True}
        Dim clicker As New Timer With {.Interval = 300}
        AddHandler clicker.Tick, Sub()
                                     clicker.Stop()
                                     Dim form As Form = Application.OpenForms(0)
                                     form.BeginInvoke(New MethodInvoker(AddressOf form.Close))
                                     CType(form.GetType().GetProperty(button, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form, Nothing), Button).PerformClick()
                                 End Sub
        watchdog.Start()
        clicker.Start()
        Start.Main({screen})
        ended = True
    End Sub

    Sub Check(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception(what)
    End Sub
End Module
