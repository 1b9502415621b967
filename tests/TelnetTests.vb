''' <summary>
''' Checks Telnet against a refused login and against an address with no unit.
''' </summary>
Public Module TelnetTests
    Public Sub WrongPasswordIsRefusedAndCommandsGetNoAnswer()
        Dim unit As New Telnet()
        Check(unit.Connect("127.0.1.11"), "the unit at 127.0.1.11 answers")
        Check(Not unit.Login("admin", "wrong", "#"), "a wrong password is refused")
        Dim reply As String = ""
        Try
            ' The unit closes the connection after Login incorrect, so Send either throws
            ' IOException or reads nothing; both leave reply empty.
            reply = unit.Send("show")
        Catch ex As IOException
        End Try
        unit.Close()
        Check(reply = "", "no answer after a refused login: " & reply)
    End Sub

    Public Sub MissingUnitFailsToConnectWithinTheTimeout()
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Check(Not New Telnet().Connect("127.0.1.30"), "nothing answers at 127.0.1.30")
        ' Connect waits at most 1000 ms, which leaves 500 ms of margin.
        Check(watch.ElapsedMilliseconds < 1500, "gave up after " & watch.ElapsedMilliseconds & " ms")
    End Sub
End Module
