''' <summary>
''' A unit's command line on TCP port 23: connect, log in, send a command and read its one-line
''' reply, close; Value reads one key=value pair out of a reply.
''' </summary>
Public Class Telnet
    Private client As New TcpClient()
    Private stream As NetworkStream
    Private prompt As String

    ''' <summary>
    ''' Connects to the unit at address, waiting about a second; False when none answers.
    ''' </summary>
    Public Function Connect(ByVal address As String) As Boolean
        Try
            If Not client.ConnectAsync(address, 23).Wait(1000) Then Return False
        Catch ex As AggregateException
            Return False
        End Try
        stream = client.GetStream()
        stream.ReadTimeout = 2000
        Return True
    End Function

    ''' <summary>
    ''' Answers the unit's login and password questions; True once it shows prompt.
    ''' </summary>
    Public Function Login(ByVal user As String, ByVal pass As String, ByVal prompt As String) As Boolean
        Me.prompt = prompt
        ReadUntil("login: ")
        Write(user)
        ReadUntil("Password: ")
        Write(pass)
        Return ReadUntil(prompt, "Login incorrect").EndsWith(prompt)
    End Function

    ''' <summary>
    ''' Sends command and returns the unit's reply line.
    ''' </summary>
    Public Function Send(ByVal command As String) As String
        Write(command)
        Dim reply As String = ReadUntil(prompt)
        If reply.EndsWith(prompt) Then reply = reply.Substring(0, reply.Length - prompt.Length)
        Return reply.Trim()
    End Function

    Public Sub Close()
        client.Close()
    End Sub

    ''' <summary>
    ''' The value of key in a reply of key=value pairs split by spaces; Nothing when it has none.
    ''' </summary>
    Public Shared Function Value(ByVal reply As String, ByVal key As String) As String
        For Each pair In reply.Split(" "c)
            If pair.StartsWith(key & "=") Then Return pair.Substring(key.Length + 1)
        Next
        Return Nothing
    End Function

    Private Sub Write(ByVal line As String)
        Dim bytes() As Byte = Encoding.ASCII.GetBytes(line & vbCrLf)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

    ''' <summary>
    ''' What the unit sends until it ends in one of endings, closes, or keeps silent past the timeout.
    ''' </summary>
    Private Function ReadUntil(ByVal ParamArray endings() As String) As String
        Dim text As New StringBuilder()
        Try
            Do
                Dim b As Integer = stream.ReadByte()
                If b < 0 Then Exit Do
                text.Append(ChrW(b))
            Loop Until endings.Any(Function(ending) text.ToString().EndsWith(ending))
        Catch ex As IOException
        End Try
        Return text.ToString()
    End Function
End Class
