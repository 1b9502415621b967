' Stand-in for the mesh's units, ATAs and radios, which are devices and not to be had here.
' Each address given gets one simulated unit listening on its port 23 until the program ends; it
' speaks the unit's command line (login with the settings' user and pass, then one-line replies
' and the telPrompt), keeps what it is told, and works out `signal` from its octet and the other
' units of its /24, and `stats` from counters that grow on each call.
' Usage: mono Units.exe ADDRESS...   (an IPv4 address, or a range a.b.c.first-last)
Public Module Units
    Private ReadOnly started As New List(Of IPAddress)

    Sub Main(ByVal args() As String)
        Start(args)
        Console.WriteLine("Units listening on port 23 of " & String.Join(" ", args))
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Starts one unit on each address, or on each address of a range a.b.c.first-last.
    ''' </summary>
    Public Sub Start(ByVal ParamArray addresses() As String)
        For Each arg In addresses
            Dim net As String = arg.Substring(0, arg.LastIndexOf(".") + 1)
            Dim range() As String = arg.Substring(net.Length).Split("-"c)
            For octet = CInt(range(0)) To CInt(range(range.Length - 1))
                Dim unit As New Unit(IPAddress.Parse(net & octet))
            Next
        Next
    End Sub

    ''' <summary>
    ''' The octets of the other units started in address's /24.
    ''' </summary>
    Function Peers(ByVal address As IPAddress) As List(Of Integer)
        SyncLock started
            Return started.Where(Function(a) a.GetAddressBytes().Take(3).SequenceEqual(address.GetAddressBytes().Take(3)) AndAlso Not a.Equals(address)).Select(Function(a) CInt(a.GetAddressBytes()(3))).ToList()
        End SyncLock
    End Function

    Class Unit
        Private ReadOnly address As IPAddress
        Private ReadOnly listener As TcpListener
        Private ReadOnly kept As New Dictionary(Of String, String)
        Private ReadOnly random As New Random()
        Private rxdata, txdata, rxerr, txerr As Long

        Sub New(ByVal address As IPAddress)
            Me.address = address
            listener = New TcpListener(address, 23)
            listener.Start()
            SyncLock started
                started.Add(address)
            End SyncLock
            Dim accepting As New Thread(AddressOf Accept) With {.IsBackground = True}
            accepting.Start()
        End Sub

        Private Sub Accept()
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                Dim serving As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                serving.Start()
            Loop
        End Sub

        Private Sub Serve(ByVal client As TcpClient)
            Using client
                Dim reader As New StreamReader(client.GetStream())
                Dim writer As New StreamWriter(client.GetStream()) With {.AutoFlush = True, .NewLine = vbCrLf}
                Dim prompt As String = AppSettings("telPrompt")
                writer.Write("login: ")
                Dim user As String = reader.ReadLine()
                writer.Write("Password: ")
                If user <> AppSettings("user") Or reader.ReadLine() <> AppSettings("pass") Then
                    writer.WriteLine("Login incorrect")
                    Return
                End If
                writer.Write(prompt)
                Do
                    Dim line As String = reader.ReadLine()
                    If line Is Nothing OrElse line = "exit" Then Return
                    writer.WriteLine(Answer(line))
                    writer.Write(prompt)
                Loop
            End Using
        End Sub

        Private Function Answer(ByVal line As String) As String
            Dim word As String = line.Split(" "c)(0)
            Dim value As String = line.Substring(word.Length).Trim()
            SyncLock kept
                Select Case word
                    Case "setup", "fwr1", "fwr2"
                        kept(word) = value
                        Return "OK"
                    Case "enable"
                        kept(word) = "1"
                        Return "OK"
                    Case "config"
                        Return If(kept.ContainsKey("setup") And kept.ContainsKey("enable"), "OK", "ERROR")
                    Case "show"
                        Return String.Join(" ", kept.Select(Function(pair) pair.Key & "=" & pair.Value))
                    Case "signal"
                        Dim octet As Integer = address.GetAddressBytes()(3)
                        Dim sig As Integer = -35 - 3 * (octet - 10) + random.Next(-2, 3)
                        Dim noise As Integer = -95 + random.Next(-2, 3)
                        Dim snr As Integer = sig - noise
                        Dim others As List(Of Integer) = Peers(address)
                        Dim near As Integer = others.OrderBy(Function(o) Math.Abs(o - octet)).FirstOrDefault()
                        Return String.Format("sig={0} noise={1} rate={2} quality={3} peers={4} near={5}", sig, noise, If(snr >= 25, 54, If(snr >= 15, 24, 6)), Math.Max(0, Math.Min(100, 2 * snr)), others.Count, near)
                    Case "stats"
                        Dim rx As Integer = random.Next(1000, 50000), tx As Integer = random.Next(1000, 50000)
                        rxdata += rx
                        txdata += tx
                        rxerr += random.Next(0, rx \ 100)
                        txerr += random.Next(0, tx \ 100)
                        Return String.Format("rxdata={0} txdata={1} rxerr={2} txerr={3}", rxdata, txdata, rxerr, txerr)
                    Case Else
                        Return "ERROR"
                End Select
            End SyncLock
        End Function
    End Class
End Module
