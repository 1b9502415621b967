' Checks up to 16 units in two families, one run by bMake and one by bRMake, and shows each unit's
' state on Led and Label controls. Load gathers the numbered controls into arrays and caches three
' settings, so it must run before either button is used. Each click handler passes Make its
' family's base address, controls and matching lists of keys and expected values. Make then visits
' the 16 addresses one after another on the UI thread: it connects through Telnet, logs in, reads
' the "show" output, compares one key per row, sends "config" and closes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FactoryMake
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Click runs Make for the family whose rows are Active, Fwr1 and Fwr2.
    ''' </summary>
    Friend WithEvents bMake As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Cable1 to Cable16 are gathered in Load under the prefix "Cable" from 1 with 16. Cable1 lands
    ''' at index 0, which Make ties to address suffix 11.
    ''' </summary>
    Friend WithEvents Cable1 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Cable2 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable3 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable4 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable5 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable6 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable7 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable8 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable9 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable10 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable11 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable12 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable13 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable14 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable15 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cable16 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' ip1 to ip16 show either the address suffix reached or "x". Load gathers them under the
    ''' lowercase prefix "ip".
    ''' </summary>
    Friend WithEvents ip1 As System.Windows.Forms.Label
    Friend WithEvents ip2 As System.Windows.Forms.Label
    Friend WithEvents ip3 As System.Windows.Forms.Label
    Friend WithEvents ip4 As System.Windows.Forms.Label
    Friend WithEvents ip5 As System.Windows.Forms.Label
    Friend WithEvents ip6 As System.Windows.Forms.Label
    Friend WithEvents ip7 As System.Windows.Forms.Label
    Friend WithEvents ip8 As System.Windows.Forms.Label
    Friend WithEvents ip9 As System.Windows.Forms.Label
    Friend WithEvents ip10 As System.Windows.Forms.Label
    Friend WithEvents ip11 As System.Windows.Forms.Label
    Friend WithEvents ip12 As System.Windows.Forms.Label
    Friend WithEvents ip13 As System.Windows.Forms.Label
    Friend WithEvents ip14 As System.Windows.Forms.Label
    Friend WithEvents ip15 As System.Windows.Forms.Label
    Friend WithEvents ip16 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Enabled series feeds the Active array, which is the first row bMake passes, checked
    ''' against the key "enable".
    ''' </summary>
    Friend WithEvents Enabled1 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled2 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled3 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled4 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled5 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled6 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled7 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled8 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled9 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled10 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled11 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled12 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled13 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled14 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled15 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Enabled16 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' The names are the prefix "Fwr1" plus a port number 1 to 16, so Fwr110 is port 10 of the fwr1
    ''' row, not a control numbered 110.
    ''' </summary>
    Friend WithEvents Fwr11 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr12 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr13 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr14 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr15 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr16 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr17 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr18 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr19 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr110 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr111 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr112 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr113 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr114 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr115 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr116 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Fwr21 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr22 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr23 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr24 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr25 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr26 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr27 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr28 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr29 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr210 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr211 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr212 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr213 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr214 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr215 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Fwr216 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Cfg series is numbered 11 to 26, and Load asks for it starting at 11 rather than 1.
    ''' Cfg11 therefore becomes Cfg(0), the same port as Cable1.
    ''' </summary>
    Friend WithEvents Cfg26 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg25 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg24 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg23 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg22 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg21 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg20 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg19 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg18 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg17 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg16 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg15 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg14 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg13 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg12 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Cfg11 As TUtilCyrelin58Mesh.Led
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The REnabled series feeds RActive, which is the second row bRMake passes, checked against
    ''' "enable".
    ''' </summary>
    Friend WithEvents REnabled16 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled15 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled14 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled13 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled12 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled11 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled10 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled9 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled8 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled7 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled6 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled5 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled4 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled3 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled2 As TUtilCyrelin58Mesh.Led
    Friend WithEvents REnabled1 As TUtilCyrelin58Mesh.Led
    ''' <summary>
    ''' The prefix is "Rip", and Load fills the RIP array from these.
    ''' </summary>
    Friend WithEvents Rip16 As System.Windows.Forms.Label
    Friend WithEvents Rip15 As System.Windows.Forms.Label
    Friend WithEvents Rip14 As System.Windows.Forms.Label
    Friend WithEvents Rip13 As System.Windows.Forms.Label
    Friend WithEvents Rip12 As System.Windows.Forms.Label
    Friend WithEvents Rip11 As System.Windows.Forms.Label
    Friend WithEvents Rip10 As System.Windows.Forms.Label
    Friend WithEvents Rip9 As System.Windows.Forms.Label
    Friend WithEvents Rip8 As System.Windows.Forms.Label
    Friend WithEvents Rip7 As System.Windows.Forms.Label
    Friend WithEvents Rip6 As System.Windows.Forms.Label
    Friend WithEvents Rip5 As System.Windows.Forms.Label
    Friend WithEvents Rip4 As System.Windows.Forms.Label
    Friend WithEvents Rip3 As System.Windows.Forms.Label
    Friend WithEvents Rip2 As System.Windows.Forms.Label
    Friend WithEvents Rip1 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents RSetup16 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup15 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup14 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup13 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup12 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup11 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup10 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup9 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup8 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup7 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup6 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup5 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup4 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup3 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup2 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RSetup1 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents RCable16 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable15 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable14 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable13 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable12 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable11 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable10 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable9 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable8 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable7 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable6 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable5 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable4 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable3 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCable2 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    ''' <summary>
    ''' RCable1 is declared apart from RCable2 to RCable16 but joins them at index 0 of RCable.
    ''' </summary>
    Friend WithEvents RCable1 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' bRMake and bMake are the only buttons declared on this form.
    ''' </summary>
    Friend WithEvents bRMake As System.Windows.Forms.Button
    ''' <summary>
    ''' The RCfg series runs from 11 to 26 like Cfg, and Load starts it at 11 for the same reason.
    ''' </summary>
    Friend WithEvents RCfg26 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg25 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg24 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg23 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg22 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg21 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg20 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg19 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg18 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg17 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg16 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg15 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg14 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg13 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg12 As TUtilCyrelin58Mesh.Led
    Friend WithEvents RCfg11 As TUtilCyrelin58Mesh.Led
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' This is the expected value of the radio "setup" key. It is read once in Load, so a changed
    ''' setting takes effect only when the form loads again.
    ''' </summary>
    Dim serverIP As String
    ''' <summary>
    ''' These are the expected values for the "fwr1" and "fwr2" keys in bMake's check, cached in
    ''' Load like serverIP.
    ''' </summary>
    Dim directory502 As String
    Dim directory503 As String
    Dim pad As Led
    Dim padl As Label
    ''' <summary>
    ''' Make reads exactly indexes 0 to 15 of each array, with index i meaning port i + 1 and
    ''' address suffix 11 + i. Every array must hold at least 16 controls, or the loop fails partway
    ''' through a run.
    ''' </summary>
    Dim Cable() As Led
    Dim IP() As Label
    Dim Fwr1() As Led
    Dim Fwr2() As Led
    Dim Active() As Led
    Dim RCable() As Led
    Dim RSetup() As Led
    Dim RIP() As Label
    Dim RActive() As Led
    ''' <summary>
    ''' Cfg and RCfg come from controls numbered from 11, so their index 0 is control 11, not
    ''' control 1.
    ''' </summary>
    Dim Cfg() As Led
    Dim RCfg() As Led

    ''' <summary>
    ''' Fills every array that Make indexes. A click before this has run would hand Make unset
    ''' arrays.
    ''' </summary>
    Private Sub FactoryMake_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cable = Series(Of Led)(Me, "Cable", 1, 16)
        IP = Series(Of Label)(Me, "ip", 1, 16)
        Active = Series(Of Led)(Me, "Enabled", 1, 16)
        Fwr1 = Series(Of Led)(Me, "Fwr1", 1, 16)
        Fwr2 = Series(Of Led)(Me, "Fwr2", 1, 16)
        ' The start is 11 because the Cfg controls are numbered 11 to 26. The count of 16 keeps
        ' Cfg in step with the other arrays.
        Cfg = Series(Of Led)(Me, "Cfg", 11, 16)
        RCable = Series(Of Led)(Me, "RCable", 1, 16)
        RSetup = Series(Of Led)(Me, "RSetup", 1, 16)
        RIP = Series(Of Label)(Me, "Rip", 1, 16)
        RActive = Series(Of Led)(Me, "REnabled", 1, 16)
        RCfg = Series(Of Led)(Me, "RCfg", 11, 16)
        ' Only these three settings are cached. The base addresses and login values are read again
        ' on each click or each port.
        serverIP = AppSettings("serverIP")
        directory502 = AppSettings("directory502")
        directory503 = AppSettings("directory503")
    End Sub

    ''' <summary>
    ''' Passes three rows with parallel keys and expected values: Active, "enable" and "1"; Fwr1,
    ''' "fwr1" and directory502; Fwr2, "fwr2" and directory503.
    ''' </summary>
    Private Sub bMake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMake.Click
        ' The base address comes from "baseTelIP" at click time, so a change to it is seen without
        ' reloading.
        Make(AppSettings("baseTelIP"), Cable, IP, {Active, Fwr1, Fwr2}, {"enable", "fwr1", "fwr2"}, {"1", directory502, directory503}, Cfg)
    End Sub

    ''' <summary>
    ''' Handles bRMake despite the name. It passes two rows: RSetup expected to show serverIP under
    ''' "setup", and RActive expected to show "1" under "enable".
    ''' </summary>
    Private Sub bRPrepare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRMake.Click
        Make(AppSettings("baseRadioIP"), RCable, RIP, {RSetup, RActive}, {"setup", "enable"}, {serverIP, "1"}, RCfg)
    End Sub

    ''' <summary>
    ''' Walks ports 1 to 16: Cable green and ip the octet when the port's unit answers, else red; each
    ''' row green when the unit shows its key with the value wanted, and configs green on config OK.
    ''' </summary>
    Private Sub Make(ByVal baseIP As String, ByVal cables() As Led, ByVal ips() As Label, ByVal rows()() As Led, ByVal keys() As String, ByVal values() As String, ByVal configs() As Led)
        ' i runs from 0 to 15, giving address suffixes 11 to 26.
        For i = 0 To 15
            ' Everything for the port is reset to gray first, so a colour from an earlier run
            ' cannot survive a port that now fails. Gray then means "not checked this time".
            cables(i).Color = Color.Gray
            configs(i).Color = Color.Gray
            For Each leds In rows
                leds(i).Color = Color.Gray
            Next
            ' "x" stays only if Connect fails, since success overwrites it with the suffix.
            ips(i).Text = "x"
            ' A fresh Telnet object is made for each port and closed at the end of the same pass,
            ' so no connection is carried from one unit to the next.
            Dim unit As New Telnet()
            ' The number is appended to baseIP with nothing in between, so any separator must
            ' already be part of the setting. For i = 4 the suffix is 15.
            If unit.Connect(baseIP & (11 + i)) Then
                cables(i).Color = Color.Green
                ' The Integer 11 + i becomes the label's text. For i = 0 that is "11", matching
                ' the address that answered.
                ips(i).Text = 11 + i
                ' User, password and prompt are read from settings on every port that connects.
                ' The result decides whether "show" and "config" are sent at all.
                Dim loggedIn As Boolean = unit.Login(AppSettings("user"), AppSettings("pass"), AppSettings("telPrompt"))
                ' If evaluates only the chosen branch, so "show" is sent only after a successful
                ' login. Otherwise the rows are compared against an empty text.
                Dim shown As String = If(loggedIn, unit.Send("show"), "")
                For r = 0 To rows.Length - 1
                    ' rows, keys and values are matched by index r, so the three lists must be the
                    ' same length and in the same order. For bMake, r = 1 checks the Fwr1 led
                    ' against key "fwr1" and directory502.
                    rows(r)(i).Color = If(Telnet.Value(shown, keys(r)) = values(r), Color.Green, Color.Red)
                Next
                ' AndAlso skips sending "config" when login failed, and the port shows red.
                ' "config" is sent only after "show" has been read, so the rows reflect the state
                ' before it.
                configs(i).Color = If(loggedIn AndAlso unit.Send("config") = "OK", Color.Green, Color.Red)
            Else
                ' Only the cable goes red here. The rows and config stay gray, and ip stays "x".
                cables(i).Color = Color.Red
            End If
            ' Close runs on both branches, including after a failed Connect.
            unit.Close()
            ' The loop runs inside a click handler on the UI thread. DoEvents lets each port's
            ' colours paint as they are set instead of all at once when all 16 are done.
            Application.DoEvents()
        Next
    End Sub

End Class
