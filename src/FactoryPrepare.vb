' Steps through 16 units at consecutive network addresses over Telnet, logs in to each, sends
' configuration commands and shows every outcome on LED indicators and labels. The load handler
' builds each indicator array from a name prefix and the range 1 to 16, and reads the server
' address and directory settings. Each button calls Prepare with its own base address, its own
' indicator rows and a command list that pairs with those rows by position. Pressing Esc sets a
' flag that Prepare checks before each port.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FactoryPrepare
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents bRPrepare As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Fwr116 As Led
    Friend WithEvents Fwr115 As Led
    Friend WithEvents Fwr114 As Led
    Friend WithEvents Fwr113 As Led
    Friend WithEvents Fwr112 As Led
    Friend WithEvents Fwr111 As Led
    Friend WithEvents Fwr110 As Led
    Friend WithEvents Fwr19 As Led
    Friend WithEvents Fwr18 As Led
    Friend WithEvents Fwr17 As Led
    Friend WithEvents Fwr16 As Led
    Friend WithEvents Fwr15 As Led
    Friend WithEvents Fwr14 As Led
    Friend WithEvents Fwr13 As Led
    Friend WithEvents Fwr12 As Led
    Friend WithEvents Fwr11 As Led
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Fwr216 As Led
    Friend WithEvents Fwr215 As Led
    Friend WithEvents Fwr214 As Led
    Friend WithEvents Fwr213 As Led
    Friend WithEvents Fwr212 As Led
    Friend WithEvents Fwr211 As Led
    Friend WithEvents Fwr210 As Led
    Friend WithEvents Fwr29 As Led
    Friend WithEvents Fwr28 As Led
    Friend WithEvents Fwr27 As Led
    Friend WithEvents Fwr26 As Led
    Friend WithEvents Fwr25 As Led
    Friend WithEvents Fwr24 As Led
    Friend WithEvents Fwr23 As Led
    Friend WithEvents Fwr22 As Led
    Friend WithEvents Fwr21 As Led
    ''' <summary>
    ''' Set by the KeyDown handler and cleared at the start of each Prepare run; it can only change
    ''' mid-run because Prepare pumps messages after each port.
    ''' </summary>
    Private escPressed As Boolean
    Private directory502 As String
    Private directory503 As String
    Private serverIP As String
    Private pad As Led
    Private padl As System.Windows.Forms.Label
    ''' <summary>
    ''' Index 0 of each array holds port 1's control.
    ''' </summary>
    Private Cable() As Led
    Private RCable() As Led
    Private Setup() As Led
    Private RSetup() As Led
    Private IP() As System.Windows.Forms.Label
    Private Fwr1() As Led
    Private Fwr2() As Led
    Private RIP() As System.Windows.Forms.Label
    Private Active() As Led
    Private RActive() As Led

    Private Sub FactoryPrepare_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cable = Series(Of Led)(Me, "Cable", 1, 16)
        Setup = Series(Of Led)(Me, "Setup", 1, 16)
        IP = Series(Of Label)(Me, "ip", 1, 16)
        Active = Series(Of Led)(Me, "Enabled", 1, 16)
        Fwr1 = Series(Of Led)(Me, "Fwr1", 1, 16)
        Fwr2 = Series(Of Led)(Me, "Fwr2", 1, 16)
        RCable = Series(Of Led)(Me, "RCable", 1, 16)
        RSetup = Series(Of Led)(Me, "RSetup", 1, 16)
        RIP = Series(Of Label)(Me, "Rip", 1, 16)
        RActive = Series(Of Led)(Me, "REnabled", 1, 16)
        serverIP = AppSettings("serverIP")
        directory502 = AppSettings("directory502")
        directory503 = AppSettings("directory503")
    End Sub

    Private Sub FactoryPrepare_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then escPressed = True
    End Sub

    Private Sub bPrepare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPrepare.Click
        ' Rows and commands pair by index: Setup gets "setup" plus the server address, Active gets
        ' "enable", and Fwr1 and Fwr2 get the two directories.
        Prepare(AppSettings("baseTelIP"), Cable, IP, {Setup, Active, Fwr1, Fwr2}, {"setup " & serverIP, "enable", "fwr1 " & directory502, "fwr2 " & directory503})
    End Sub

    Private Sub bRPrepare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRPrepare.Click
        Prepare(AppSettings("baseRadioIP"), RCable, RIP, {RSetup, RActive}, {"setup " & serverIP, "enable"})
    End Sub

    ''' <summary>
    ''' Walks ports 1 to 16 until Esc: Cable green and ip the octet when the port's unit answers, else
    ''' red; each row green when the unit answers its command OK, red otherwise.
    ''' </summary>
    Private Sub Prepare(ByVal baseIP As String, ByVal cables() As Led, ByVal ips() As Label, ByVal rows()() As Led, ByVal commands() As String)
        ' Cleared so that an Esc from an earlier run does not stop this one at once.
        escPressed = False
        For i = 0 To 15
            If escPressed Then Exit For
            ' Gray marks the port being worked on until its result is known.
            cables(i).Color = Color.Gray
            For Each leds In rows
                leds(i).Color = Color.Gray
            Next
            ips(i).Text = "x"
            Dim unit As New Telnet()
            ' The address is baseIP with 11 + i appended directly, with no separator, so port 1 (i
            ' = 0) gets 11 and port 16 gets 26.
            If unit.Connect(baseIP & (11 + i)) Then
                cables(i).Color = Color.Green
                ips(i).Text = 11 + i
                Dim loggedIn As Boolean = unit.Login(AppSettings("user"), AppSettings("pass"), AppSettings("telPrompt"))
                For r = 0 To rows.Length - 1
                    ' When login fails, AndAlso skips Send, so every row turns red without a
                    ' command being sent. Only an exact "OK" reply turns a row green.
                    rows(r)(i).Color = If(loggedIn AndAlso unit.Send(commands(r)) = "OK", Color.Green, Color.Red)
                Next
            Else
                cables(i).Color = Color.Red
            End If
            ' Runs in both branches, so each port's connection is closed before the next one is
            ' tried.
            unit.Close()
            ' Lets the LEDs repaint and lets KeyDown set escPressed. Without this the loop would
            ' hold the UI and Esc could not stop it.
            Application.DoEvents()
        Next
    End Sub
End Class
