' Polls twenty radio nodes in turn over a Telnet session and shows each node's readings on a grid
' of gauges, labels and colored lamps. Load reads the connection settings, gathers the per-node
' controls into parallel arrays indexed 0 to 19, creates one RadioInfo per node and grays every
' lamp, so it must run before the Run button is used. Run starts a loop that, for each index i,
' connects to the base address with 11 + i appended, logs in, and sends "signal". From the reply
' it takes the difference of the "sig" and "noise" fields and writes that value, plus the other
' fields, into row i. The shared RadioRunning flag drives the loop: a second click or closing the
' form clears it, and the loop sees this between nodes because it yields to the message queue
' after each one.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Signal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The lamp labels L11 to L30 carry no text; Load and the polling loop only change their
    ''' BackColor to show each node's state.
    ''' </summary>
    Friend WithEvents L30 As System.Windows.Forms.Label
    Friend WithEvents L29 As System.Windows.Forms.Label
    Friend WithEvents L28 As System.Windows.Forms.Label
    Friend WithEvents L27 As System.Windows.Forms.Label
    Friend WithEvents L26 As System.Windows.Forms.Label
    Friend WithEvents L25 As System.Windows.Forms.Label
    Friend WithEvents L24 As System.Windows.Forms.Label
    Friend WithEvents L22 As System.Windows.Forms.Label
    Friend WithEvents L23 As System.Windows.Forms.Label
    Friend WithEvents L21 As System.Windows.Forms.Label
    Friend WithEvents L20 As System.Windows.Forms.Label
    Friend WithEvents L19 As System.Windows.Forms.Label
    Friend WithEvents L18 As System.Windows.Forms.Label
    Friend WithEvents L17 As System.Windows.Forms.Label
    Friend WithEvents L16 As System.Windows.Forms.Label
    Friend WithEvents L15 As System.Windows.Forms.Label
    Friend WithEvents L14 As System.Windows.Forms.Label
    Friend WithEvents L13 As System.Windows.Forms.Label
    Friend WithEvents L12 As System.Windows.Forms.Label
    ''' <summary>
    ''' VLinearGaugeGGYR11 does not match the "Gauge" prefix used in Load, so it is not part of the
    ''' Gauge array that the loop updates.
    ''' </summary>
    Friend WithEvents VLinearGaugeGGYR11 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents bRadioRun As System.Windows.Forms.Button
    Friend WithEvents Gauge30 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge29 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge28 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge27 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge26 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge25 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge24 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge23 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge22 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge21 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge20 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge19 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge18 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge17 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge16 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge15 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge14 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge13 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Gauge12 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Min30 As System.Windows.Forms.Label
    Friend WithEvents Min29 As System.Windows.Forms.Label
    Friend WithEvents Min28 As System.Windows.Forms.Label
    Friend WithEvents Min27 As System.Windows.Forms.Label
    Friend WithEvents Min26 As System.Windows.Forms.Label
    Friend WithEvents Min25 As System.Windows.Forms.Label
    Friend WithEvents Min24 As System.Windows.Forms.Label
    Friend WithEvents Min23 As System.Windows.Forms.Label
    Friend WithEvents Min22 As System.Windows.Forms.Label
    Friend WithEvents Min21 As System.Windows.Forms.Label
    Friend WithEvents Min20 As System.Windows.Forms.Label
    Friend WithEvents Min19 As System.Windows.Forms.Label
    Friend WithEvents Min18 As System.Windows.Forms.Label
    Friend WithEvents Min17 As System.Windows.Forms.Label
    Friend WithEvents Min16 As System.Windows.Forms.Label
    Friend WithEvents Min15 As System.Windows.Forms.Label
    Friend WithEvents Min14 As System.Windows.Forms.Label
    Friend WithEvents Min13 As System.Windows.Forms.Label
    Friend WithEvents Min12 As System.Windows.Forms.Label
    Friend WithEvents Avg30 As System.Windows.Forms.Label
    Friend WithEvents Avg29 As System.Windows.Forms.Label
    Friend WithEvents Avg28 As System.Windows.Forms.Label
    Friend WithEvents Avg27 As System.Windows.Forms.Label
    Friend WithEvents Avg26 As System.Windows.Forms.Label
    Friend WithEvents Avg25 As System.Windows.Forms.Label
    Friend WithEvents Avg24 As System.Windows.Forms.Label
    Friend WithEvents Avg23 As System.Windows.Forms.Label
    Friend WithEvents Avg22 As System.Windows.Forms.Label
    Friend WithEvents Avg21 As System.Windows.Forms.Label
    Friend WithEvents Avg20 As System.Windows.Forms.Label
    Friend WithEvents Avg19 As System.Windows.Forms.Label
    Friend WithEvents Avg18 As System.Windows.Forms.Label
    Friend WithEvents Avg17 As System.Windows.Forms.Label
    Friend WithEvents Avg16 As System.Windows.Forms.Label
    Friend WithEvents Avg15 As System.Windows.Forms.Label
    Friend WithEvents Avg14 As System.Windows.Forms.Label
    Friend WithEvents Avg13 As System.Windows.Forms.Label
    Friend WithEvents Avg12 As System.Windows.Forms.Label
    Friend WithEvents Max30 As System.Windows.Forms.Label
    Friend WithEvents Max29 As System.Windows.Forms.Label
    Friend WithEvents Max28 As System.Windows.Forms.Label
    Friend WithEvents Max27 As System.Windows.Forms.Label
    Friend WithEvents Max26 As System.Windows.Forms.Label
    Friend WithEvents Max25 As System.Windows.Forms.Label
    Friend WithEvents Max24 As System.Windows.Forms.Label
    Friend WithEvents Max23 As System.Windows.Forms.Label
    Friend WithEvents Max22 As System.Windows.Forms.Label
    Friend WithEvents Max21 As System.Windows.Forms.Label
    Friend WithEvents Max20 As System.Windows.Forms.Label
    Friend WithEvents Max19 As System.Windows.Forms.Label
    Friend WithEvents Max18 As System.Windows.Forms.Label
    Friend WithEvents Max17 As System.Windows.Forms.Label
    Friend WithEvents Max16 As System.Windows.Forms.Label
    Friend WithEvents Max15 As System.Windows.Forms.Label
    Friend WithEvents Max14 As System.Windows.Forms.Label
    Friend WithEvents Max13 As System.Windows.Forms.Label
    Friend WithEvents Max12 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Peers11 As System.Windows.Forms.Label
    Friend WithEvents Peers30 As System.Windows.Forms.Label
    Friend WithEvents Peers29 As System.Windows.Forms.Label
    Friend WithEvents Peers28 As System.Windows.Forms.Label
    Friend WithEvents Peers27 As System.Windows.Forms.Label
    Friend WithEvents Peers26 As System.Windows.Forms.Label
    Friend WithEvents Peers25 As System.Windows.Forms.Label
    Friend WithEvents Peers24 As System.Windows.Forms.Label
    Friend WithEvents Peers23 As System.Windows.Forms.Label
    Friend WithEvents Peers22 As System.Windows.Forms.Label
    Friend WithEvents Peers21 As System.Windows.Forms.Label
    Friend WithEvents Peers20 As System.Windows.Forms.Label
    Friend WithEvents Peers19 As System.Windows.Forms.Label
    Friend WithEvents Peers18 As System.Windows.Forms.Label
    Friend WithEvents Peers17 As System.Windows.Forms.Label
    Friend WithEvents Peers16 As System.Windows.Forms.Label
    Friend WithEvents Peers15 As System.Windows.Forms.Label
    Friend WithEvents Peers14 As System.Windows.Forms.Label
    Friend WithEvents Peers13 As System.Windows.Forms.Label
    Friend WithEvents Peers12 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Min11 As System.Windows.Forms.Label
    Friend WithEvents Avg11 As System.Windows.Forms.Label
    Friend WithEvents Max11 As System.Windows.Forms.Label
    Friend WithEvents L11 As System.Windows.Forms.Label
    Friend WithEvents Gauge11 As TUtilCyrelin58Mesh.VLinearGaugeGGYR
    Friend WithEvents Val11 As System.Windows.Forms.Label
    Friend WithEvents Val30 As System.Windows.Forms.Label
    Friend WithEvents Val29 As System.Windows.Forms.Label
    Friend WithEvents Val28 As System.Windows.Forms.Label
    Friend WithEvents Val27 As System.Windows.Forms.Label
    Friend WithEvents Val26 As System.Windows.Forms.Label
    Friend WithEvents Val25 As System.Windows.Forms.Label
    Friend WithEvents Val24 As System.Windows.Forms.Label
    Friend WithEvents Val23 As System.Windows.Forms.Label
    Friend WithEvents Val22 As System.Windows.Forms.Label
    Friend WithEvents Val21 As System.Windows.Forms.Label
    Friend WithEvents Val20 As System.Windows.Forms.Label
    Friend WithEvents Val19 As System.Windows.Forms.Label
    Friend WithEvents Val18 As System.Windows.Forms.Label
    Friend WithEvents Val17 As System.Windows.Forms.Label
    Friend WithEvents Val16 As System.Windows.Forms.Label
    Friend WithEvents Val15 As System.Windows.Forms.Label
    Friend WithEvents Val14 As System.Windows.Forms.Label
    Friend WithEvents Val13 As System.Windows.Forms.Label
    Friend WithEvents Val12 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Near11 As System.Windows.Forms.Label
    Friend WithEvents Near30 As System.Windows.Forms.Label
    Friend WithEvents Near29 As System.Windows.Forms.Label
    Friend WithEvents Near28 As System.Windows.Forms.Label
    Friend WithEvents Near27 As System.Windows.Forms.Label
    Friend WithEvents Near26 As System.Windows.Forms.Label
    Friend WithEvents Near25 As System.Windows.Forms.Label
    Friend WithEvents Near24 As System.Windows.Forms.Label
    Friend WithEvents Near23 As System.Windows.Forms.Label
    Friend WithEvents Near22 As System.Windows.Forms.Label
    Friend WithEvents Near21 As System.Windows.Forms.Label
    Friend WithEvents Near20 As System.Windows.Forms.Label
    Friend WithEvents Near19 As System.Windows.Forms.Label
    Friend WithEvents Near18 As System.Windows.Forms.Label
    Friend WithEvents Near17 As System.Windows.Forms.Label
    Friend WithEvents Near16 As System.Windows.Forms.Label
    Friend WithEvents Near15 As System.Windows.Forms.Label
    Friend WithEvents Near14 As System.Windows.Forms.Label
    Friend WithEvents Near13 As System.Windows.Forms.Label
    Friend WithEvents Near12 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    ''' <summary>
    ''' The shape containers and line shapes are static drawing; no code here touches them.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents qual11 As System.Windows.Forms.Label
    Friend WithEvents qual30 As System.Windows.Forms.Label
    Friend WithEvents qual29 As System.Windows.Forms.Label
    Friend WithEvents qual28 As System.Windows.Forms.Label
    Friend WithEvents qual27 As System.Windows.Forms.Label
    Friend WithEvents qual26 As System.Windows.Forms.Label
    Friend WithEvents qual25 As System.Windows.Forms.Label
    Friend WithEvents qual24 As System.Windows.Forms.Label
    Friend WithEvents qual23 As System.Windows.Forms.Label
    Friend WithEvents qual22 As System.Windows.Forms.Label
    Friend WithEvents qual21 As System.Windows.Forms.Label
    Friend WithEvents qual20 As System.Windows.Forms.Label
    Friend WithEvents qual19 As System.Windows.Forms.Label
    Friend WithEvents qual18 As System.Windows.Forms.Label
    Friend WithEvents qual17 As System.Windows.Forms.Label
    Friend WithEvents qual16 As System.Windows.Forms.Label
    Friend WithEvents qual15 As System.Windows.Forms.Label
    Friend WithEvents qual14 As System.Windows.Forms.Label
    Friend WithEvents qual13 As System.Windows.Forms.Label
    Friend WithEvents qual12 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents rate11 As System.Windows.Forms.Label
    Friend WithEvents noise11 As System.Windows.Forms.Label
    Friend WithEvents sig11 As System.Windows.Forms.Label
    Friend WithEvents rate30 As System.Windows.Forms.Label
    Friend WithEvents rate29 As System.Windows.Forms.Label
    Friend WithEvents rate28 As System.Windows.Forms.Label
    Friend WithEvents rate27 As System.Windows.Forms.Label
    Friend WithEvents rate26 As System.Windows.Forms.Label
    Friend WithEvents rate25 As System.Windows.Forms.Label
    Friend WithEvents rate24 As System.Windows.Forms.Label
    Friend WithEvents rate23 As System.Windows.Forms.Label
    Friend WithEvents rate22 As System.Windows.Forms.Label
    Friend WithEvents rate21 As System.Windows.Forms.Label
    Friend WithEvents rate20 As System.Windows.Forms.Label
    Friend WithEvents rate19 As System.Windows.Forms.Label
    Friend WithEvents rate18 As System.Windows.Forms.Label
    Friend WithEvents rate17 As System.Windows.Forms.Label
    Friend WithEvents rate16 As System.Windows.Forms.Label
    Friend WithEvents rate15 As System.Windows.Forms.Label
    Friend WithEvents rate14 As System.Windows.Forms.Label
    Friend WithEvents rate13 As System.Windows.Forms.Label
    Friend WithEvents rate12 As System.Windows.Forms.Label
    Friend WithEvents noise30 As System.Windows.Forms.Label
    Friend WithEvents noise29 As System.Windows.Forms.Label
    Friend WithEvents noise28 As System.Windows.Forms.Label
    Friend WithEvents noise27 As System.Windows.Forms.Label
    Friend WithEvents noise26 As System.Windows.Forms.Label
    Friend WithEvents noise25 As System.Windows.Forms.Label
    Friend WithEvents noise24 As System.Windows.Forms.Label
    Friend WithEvents noise23 As System.Windows.Forms.Label
    Friend WithEvents noise22 As System.Windows.Forms.Label
    Friend WithEvents noise21 As System.Windows.Forms.Label
    Friend WithEvents noise20 As System.Windows.Forms.Label
    Friend WithEvents noise19 As System.Windows.Forms.Label
    Friend WithEvents noise18 As System.Windows.Forms.Label
    Friend WithEvents noise17 As System.Windows.Forms.Label
    Friend WithEvents noise16 As System.Windows.Forms.Label
    Friend WithEvents noise15 As System.Windows.Forms.Label
    Friend WithEvents noise14 As System.Windows.Forms.Label
    Friend WithEvents noise13 As System.Windows.Forms.Label
    Friend WithEvents noise12 As System.Windows.Forms.Label
    Friend WithEvents sig30 As System.Windows.Forms.Label
    Friend WithEvents sig29 As System.Windows.Forms.Label
    Friend WithEvents sig28 As System.Windows.Forms.Label
    Friend WithEvents sig27 As System.Windows.Forms.Label
    Friend WithEvents sig26 As System.Windows.Forms.Label
    Friend WithEvents sig25 As System.Windows.Forms.Label
    Friend WithEvents sig24 As System.Windows.Forms.Label
    Friend WithEvents sig23 As System.Windows.Forms.Label
    Friend WithEvents sig22 As System.Windows.Forms.Label
    Friend WithEvents sig21 As System.Windows.Forms.Label
    Friend WithEvents sig20 As System.Windows.Forms.Label
    Friend WithEvents sig19 As System.Windows.Forms.Label
    Friend WithEvents sig18 As System.Windows.Forms.Label
    Friend WithEvents sig17 As System.Windows.Forms.Label
    Friend WithEvents sig16 As System.Windows.Forms.Label
    Friend WithEvents sig15 As System.Windows.Forms.Label
    Friend WithEvents sig14 As System.Windows.Forms.Label
    Friend WithEvents sig13 As System.Windows.Forms.Label
    Friend WithEvents sig12 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer

    ''' <summary>
    ''' Read from the "baseRadioIP" app setting in Load. The node number is appended to it as text,
    ''' so index 0 addresses a host string ending in "11" and index 19 one ending in "30".
    ''' </summary>
    Dim baseRadioIP As String
    Dim baseTelIP As String
    ''' <summary>
    ''' The same user and pass are used for the login on every node, on every pass.
    ''' </summary>
    Dim user As String
    Dim pass As String

    ''' <summary>
    ''' Passed to Login with the credentials for each connection.
    ''' </summary>
    Public telPrompt As String
    ''' <summary>
    ''' Loop flag shared by the Run click handler and FormClosing. Only the loop's own checks read
    ''' it, so clearing it stops polling after the node currently being polled.
    ''' </summary>
    Dim RadioRunning As Boolean
    Dim TelRunning As Boolean

    ''' <summary>
    ''' Set once in Load. Gray marks a node not yet polled, DarkGray one that could not be reached,
    ''' and Red, Yellow or Lime the range of the last derived value.
    ''' </summary>
    Dim ledRed, ledYellow, ledGreen, ledGray, ledDisabled As Color

    REM radio
    Dim Gauge() As VLinearGaugeGGYR
    ''' <summary>
    ''' Each of these arrays is filled in Load and read by the loop at the same index i, so row i of
    ''' every array must belong to the same node, 11 + i.
    ''' </summary>
    Dim Val() As Label
    Dim Near() As Label
    Dim Peers() As Label
    Dim Min() As Label
    Dim Avg() As Label
    Dim Max() As Label
    Dim SignalLevel() As Label
    Dim Noise() As Label
    Dim BitRate() As Label
    Dim Quality() As Label
    ''' <summary>
    ''' One statistics holder per node. These are created only in Load and never replaced, so Min,
    ''' Avg and Max keep accumulating across Stop and Run for as long as the form is open.
    ''' </summary>
    Dim Radio() As RadioInfo

    Private Sub Signal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        baseRadioIP = AppSettings("baseRadioIP")
        user = AppSettings("user")
        pass = AppSettings("pass")
        telPrompt = AppSettings("telPrompt")
        ledRed = Color.Red
        ledYellow = Color.Yellow
        ledGreen = Color.Lime
        ledGray = Color.Gray
        ledDisabled = Color.DarkGray
        ' Every lookup uses start 11 and count 20 to match the loop's 0 to 19 index. Changing the
        ' number of nodes means changing these calls, the ReDim, both loops and the lamp lookup
        ' together.
        Gauge = Series(Of VLinearGaugeGGYR)(Me, "Gauge", 11, 20)
        Val = Series(Of Label)(Me, "Val", 11, 20)
        Near = Series(Of Label)(Me, "Near", 11, 20)
        Peers = Series(Of Label)(Me, "Peers", 11, 20)
        Min = Series(Of Label)(Me, "Min", 11, 20)
        Avg = Series(Of Label)(Me, "Avg", 11, 20)
        Max = Series(Of Label)(Me, "Max", 11, 20)
        SignalLevel = Series(Of Label)(Me, "sig", 11, 20)
        Noise = Series(Of Label)(Me, "noise", 11, 20)
        BitRate = Series(Of Label)(Me, "rate", 11, 20)
        Quality = Series(Of Label)(Me, "qual", 11, 20)
        ' VB's ReDim takes the upper bound, so 19 gives the twenty slots 0 to 19.
        ReDim Radio(19)
        For i = 0 To 19
            Radio(i) = New RadioInfo()
        Next
        ' The lamps are not kept in a field; the click handler looks them up again with the same
        ' prefix and range.
        For Each lamp In Series(Of Label)(Me, "L", 11, 20)
            lamp.BackColor = ledGray
        Next
    End Sub

    ''' <summary>
    ''' Starts polling the nodes one after another; a second click, or closing the screen, stops it.
    ''' </summary>
    Private Sub bRadioRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRadioRun.Click
        ' Toggling makes one button both start and stop. A click while the loop runs arrives
        ' through DoEvents as a nested call, which sets the flag to False and finds its own loop
        ' condition already false, so it returns at once.
        RadioRunning = Not RadioRunning
        bRadioRun.Text = If(RadioRunning, "Stop", "Run")
        ' Fetched once per Run so the loop does not repeat the lookup for every node.
        Dim lamps() As Label = Series(Of Label)(Me, "L", 11, 20)
        ' The loop keeps cycling through all twenty nodes until the flag is cleared; there is no
        ' fixed number of passes.
        Do While RadioRunning
            For i = 0 To 19
                ' A new connection object is made for each node on each pass, so no session is
                ' carried from one poll to the next.
                Dim unit As New Telnet()
                Dim reply As String = Nothing
                ' AndAlso short-circuits, so Login is tried only after Connect succeeds and
                ' "signal" is sent only after both succeed. In every other case reply stays
                ' Nothing.
                If unit.Connect(baseRadioIP & (11 + i)) AndAlso unit.Login(user, pass, telPrompt) Then reply = unit.Send("signal")
                ' Close is called whether or not the connect, login or send succeeded.
                unit.Close()
                ' An unreachable node only gets the DarkGray lamp. Its labels, gauge and
                ' statistics keep the values from its last good reply.
                If reply Is Nothing Then
                    lamps(i).BackColor = ledDisabled
                Else
                    ' The derived value is the plain difference of the two fields: sig -60 and
                    ' noise -90 give 30.
                    Dim snr As Integer = Telnet.Value(reply, "sig") - Telnet.Value(reply, "noise")
                    ' The sample is added before Min, Avg and Max are read, so the figures shown
                    ' include this reading.
                    Radio(i).Add(snr)
                    ' Integer is assigned straight to Text, which relies on VB's implicit
                    ' conversion to String.
                    Val(i).Text = snr
                    Gauge(i).Value = snr
                    Min(i).Text = Radio(i).Min
                    Avg(i).Text = Radio(i).Avg
                    Max(i).Text = Radio(i).Max
                    ' The remaining fields are shown as Telnet.Value returns them. "sig" and
                    ' "noise" are read again here rather than reusing the values from the
                    ' subtraction above.
                    Peers(i).Text = Telnet.Value(reply, "peers")
                    Near(i).Text = Telnet.Value(reply, "near")
                    Quality(i).Text = Telnet.Value(reply, "quality")
                    BitRate(i).Text = Telnet.Value(reply, "rate")
                    Noise(i).Text = Telnet.Value(reply, "noise")
                    SignalLevel(i).Text = Telnet.Value(reply, "sig")
                    ' Thresholds are inclusive: 25 or more is Lime, 15 to 24 Yellow, anything
                    ' lower Red. For example, 30 shows green, 20 yellow and 14 red.
                    lamps(i).BackColor = If(snr >= 25, ledGreen, If(snr >= 15, ledYellow, ledRed))
                End If
                ' This lets clicks, the close request and repaints be handled after each node.
                ' Without it the form would stay frozen and the flag could never change during the
                ' loop.
                Application.DoEvents()
                ' Exit Do leaves both the For and the Do at once, so stopping does not poll the
                ' rest of the current pass.
                If Not RadioRunning Then Exit Do
            Next
        Loop
    End Sub

    ''' <summary>
    ''' Clearing the flag here makes the running loop end at its next check after DoEvents, instead
    ''' of going on writing to the controls of a closing form.
    ''' </summary>
    Private Sub Signal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        RadioRunning = False
    End Sub
End Class
