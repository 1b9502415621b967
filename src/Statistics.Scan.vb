' Polls a set of radio nodes over Telnet and shows each node's traffic and error counters on a
' grid of labels. On load, the form gathers its labels into series, one per counter column and
' title row, indexed by node position. The scan button then visits each node in turn: it connects,
' logs in and sends one stats command. It parses the reply into counters and colours the title
' labels by whether the node answered.
Partial Public Class Statistics
    Inherits System.Windows.Forms.Form

    Private baseRadioIP As String = AppSettings("baseRadioIP")
    Private user As String = "admin"
    Private pass As String = "<radio-password>"
    Private RadioRunning As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub Statistics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The scan indexes every series from 0 to 19, so these must be filled before any scan
        ' runs.
        DataReceive = Series(Of Label)(Me, "dr", 11, 20)
        DataTransmit = Series(Of Label)(Me, "dt", 11, 20)
        ErrorReceive = Series(Of Label)(Me, "er", 11, 20)
        ErrorTransmit = Series(Of Label)(Me, "et", 11, 20)
        PercentReceive = Series(Of Label)(Me, "pr", 11, 20)
        PercentTransmit = Series(Of Label)(Me, "pt", 11, 20)
        DataTitle = Series(Of Label)(Me, "d", 11, 20)
        ErrorTitle = Series(Of Label)(Me, "e", 11, 20)
        PercentTitle = Series(Of Label)(Me, "p", 11, 20)
    End Sub

    ''' <summary>
    ''' Reads each node's counters once: data and errors received and sent, and the errors as a
    ''' percentage of the data; the node's titles go green when it answers, red when not.
    ''' </summary>
    Private Sub btnScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScan.Click
        For i = 0 To 19
            Dim unit As New Telnet()
            Dim reply As String = Nothing
            ' Node i is reached at baseRadioIP followed by 11+i, so node numbers run from 11 to
            ' 30. AndAlso skips the login after a failed connect, and reply stays Nothing on any
            ' failure.
            If unit.Connect(baseRadioIP & (11 + i)) AndAlso unit.Login(user, pass, AppSettings("telPrompt")) Then reply = unit.Send("stats")
            unit.Close()
            Dim answered As Color = If(reply Is Nothing, Color.Red, Color.Green)
            DataTitle(i).BackColor = answered
            ErrorTitle(i).BackColor = answered
            PercentTitle(i).BackColor = answered
            ' A node that fails keeps whatever counter text it showed before. Only its titles turn
            ' red.
            If reply IsNot Nothing Then
                Dim dr As Long = Telnet.Value(reply, "rxdata"), dt As Long = Telnet.Value(reply, "txdata")
                Dim er As Long = Telnet.Value(reply, "rxerr"), et As Long = Telnet.Value(reply, "txerr")
                DataReceive(i).Text = dr
                DataTransmit(i).Text = dt
                ErrorReceive(i).Text = er
                ErrorTransmit(i).Text = et
                ' The zero check avoids dividing by zero. For example, er=5 and dr=400 give
                ' 5*100/400, which shows as "1.25".
                PercentReceive(i).Text = Format(If(dr = 0, 0, er * 100 / dr), "0.00")
                PercentTransmit(i).Text = Format(If(dt = 0, 0, et * 100 / dt), "0.00")
            End If
        Next
    End Sub

End Class
