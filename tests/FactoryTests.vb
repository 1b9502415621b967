Public Module FactoryTests
    ''' <summary>
    ''' Private, so Harness, which runs only public methods, does not take it for a test; every port
    ''' in the list is checked in each family, and a missing lamp throws.
    ''' </summary>
    Private Sub CheckPorts(ByVal form As Form, ByVal ports As String, ByVal colour As Color, ByVal ParamArray families() As String)
        For Each port In ports.Split(","c)
            For Each family In families
                Dim led As Led = form.Controls.Find(family & port, True)(0)
                Check(led.Color = colour, form.Name & " " & family & port & " is " & led.Color.Name & ", not " & colour.Name)
            Next
        Next
    End Sub

    Public Sub PrepareLightsThePortsWithUnitsAndTellsThemTheSettings()
        Using form As FactoryPrepare = Opened("FactoryPrepare")
            form.bPrepare.PerformClick()
            CheckPorts(form, "1,2,3", Color.Green, "Cable", "Setup", "Enabled", "Fwr1", "Fwr2")
            Check(form.Label46.Text & form.ip1.Text = "127.0.1.11" AndAlso form.ip3.Text = "13" AndAlso form.ip4.Text = "x", "ip shows 127.0.1.11, 13 and x: " & form.Label46.Text & form.ip1.Text & form.ip3.Text & form.ip4.Text)
            CheckPorts(form, "4,16", Color.Red, "Cable")
            ' Ports without a unit stop at the cable, so their later lamps keep the Led's initial
            ' Gray.
            CheckPorts(form, "4,16", Color.Gray, "Setup", "Enabled", "Fwr1", "Fwr2")
            form.bRPrepare.PerformClick()
            CheckPorts(form, "1,4", Color.Green, "RCable", "RSetup", "REnabled")
            CheckPorts(form, "5", Color.Red, "RCable")
            Check(form.Label39.Text & form.Rip4.Text = "127.0.2.14" AndAlso form.Rip5.Text = "x", "Rip shows 127.0.2.14 and x: " & form.Label39.Text & form.Rip4.Text)
        End Using
        Dim unit As New Telnet()
        unit.Connect("127.0.1.12")
        unit.Login("admin", "<radio-password>", "#")
        Dim shown As String = unit.Send("show")
        unit.Close()
        Check(shown = "setup=127.0.1.1 enable=1 fwr1=/502 fwr2=/503", "the unit shows what it was told: " & shown)
    End Sub

    Public Sub EscapeStopsTheWalkAfterThePortItIsOn()
        Using form As FactoryPrepare = Opened("FactoryPrepare")
            ' &H100 is the Windows key-down message; BeginInvoke queues its delivery, so it runs
            ' only once the click's walk pumps messages, with port 1 already under way.
            Dim escape As Message = Message.Create(form.bPrepare.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)
            form.BeginInvoke(Sub() GetType(Control).GetMethod("ProcessKeyMessage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.bPrepare, {escape}))
            form.bPrepare.PerformClick()
            CheckPorts(form, "1", Color.Green, "Cable", "Setup")
            CheckPorts(form, "2,3", Color.Gray, "Cable", "Setup")
        End Using
    End Sub

    Public Sub MakeAfterPrepareLightsEveryRowAndFreshUnitsLackSetUp()
        Using form As FactoryPrepare = Opened("FactoryPrepare")
            form.bPrepare.PerformClick()
            form.bRPrepare.PerformClick()
        End Using
        Units.Start("127.0.1.26")
        Using form As FactoryMake = Opened("FactoryMake")
            form.bMake.PerformClick()
            CheckPorts(form, "1,2,3", Color.Green, "Cable", "Enabled", "Fwr1", "Fwr2")
            CheckPorts(form, "11,12,13", Color.Green, "Cfg")
            CheckPorts(form, "16", Color.Green, "Cable")
            CheckPorts(form, "16", Color.Red, "Enabled", "Fwr1", "Fwr2")
            CheckPorts(form, "26", Color.Red, "Cfg")
            CheckPorts(form, "4", Color.Red, "Cable")
            Check(form.ip4.Text = "x" AndAlso form.Label46.Text & form.ip16.Text = "127.0.1.26", "ip shows x and 127.0.1.26: " & form.Label46.Text & form.ip16.Text)
            form.bRMake.PerformClick()
            CheckPorts(form, "1,4", Color.Green, "RCable", "RSetup", "REnabled")
            CheckPorts(form, "11,14", Color.Green, "RCfg")
            CheckPorts(form, "5", Color.Red, "RCable")
            Check(form.Label39.Text & form.Rip1.Text = "127.0.2.11", "Rip shows 127.0.2.11: " & form.Label39.Text & form.Rip1.Text)
        End Using
    End Sub
End Module
