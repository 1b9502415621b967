''' <summary>
''' Runs the Signal and Statistics screens against the radio units on 127.0.2.x and checks the
''' figures and colours each shows per node. The Signal test ends by running the program itself and
''' closing it mid-walk.
''' </summary>
Public Module RadioTests
    Private Function Shows(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Public Sub RunPollsEveryNodeUntilASecondClick()
        Units.Start("127.0.2.24", "127.0.2.30")
        Using form As Signal = Opened("Signal")
            Check(Shows(form, "L11").BackColor = Color.Gray, "L11 is gray before its first poll")
            ' The first click does not return while polling runs, so this timer, ticking inside
            ' the walk's message pumping, makes the second click after 1.5 s.
            Dim stopper As New Timer With {.Interval = 1500}
            AddHandler stopper.Tick, Sub()
                                         stopper.Stop()
                                         form.bRadioRun.PerformClick()
                                     End Sub
            stopper.Start()
            form.bRadioRun.PerformClick()
            Check(form.bRadioRun.Text = "Run", "the second click stopped the polling")
            For Each node In {11, 12, 13, 14, 24, 30}
                Dim snr As Integer = Shows(form, "Val" & node).Text
                Dim min As Integer = Shows(form, "Min" & node).Text, avg As Integer = Shows(form, "Avg" & node).Text, max As Integer = Shows(form, "Max" & node).Text
                Check(min <= avg AndAlso avg <= max AndAlso min <= snr AndAlso snr <= max, "node " & node & ": Min, Avg, Max " & min & " " & avg & " " & max & " around " & snr)
                Check(CType(Shows(form, "Gauge" & node), VLinearGaugeGGYR).Value = snr, "node " & node & "'s gauge is at its SNR")
                Check(Shows(form, "sig" & node).Text - Shows(form, "noise" & node).Text = snr, "node " & node & ": SNR is sig - noise")
                ' Node 11 gives about -38 + 95 = 57 (green), node 24 about -77 + 95 = 18 (yellow)
                ' and node 30 about 0 (red), so each band is exercised.
                Dim expected As Color = If(snr >= 25, Color.Lime, If(snr >= 15, Color.Yellow, Color.Red))
                Check(Shows(form, "L" & node).BackColor = expected, "node " & node & " with SNR " & snr & " is " & Shows(form, "L" & node).BackColor.Name)
            Next
            ' Node 11's peers are 12, 13, 14, 24 and 30, the other units in 127.0.2.x; 12 is
            ' nearest, at distance 1.
            Check(Shows(form, "Peers11").Text = "5" AndAlso Shows(form, "Near11").Text = "12", "node 11 has 5 peers, 12 nearest")
            ' No unit listens at 127.0.2.15.
            Check(Shows(form, "L15").BackColor = Color.DarkGray, "node 15 does not answer: " & Shows(form, "L15").BackColor.Name)
        End Using
        ' Comes after the form is disposed because it enters the message loop through Start.Main;
        ' the watchdog ends the process with code 1 if the loop never ends.
        ClosingDuringTheWalkEndsTheProgram("Signal", "bRadioRun")
    End Sub

    Public Sub ScanFillsTheNodesThatAnswer()
        Using form As Statistics = Opened("Statistics")
            form.btnScan.PerformClick()
            Dim first As Long = form.dr11.Text
            form.btnScan.PerformClick()
            ' Each stats call adds at least 1000 to rxdata, so the second scan must show more.
            Check(form.dr11.Text > first, "a second scan shows grown counters")
            ' Only 11 to 14 are checked, since 24 and 30 answer only once
            ' RunPollsEveryNodeUntilASecondClick has started them.
            For Each node In {11, 12, 13, 14}
                For Each way In {"r", "t"}
                    Dim data As Long = Shows(form, "d" & way & node).Text, errors As Long = Shows(form, "e" & way & node).Text
                    Check(data > 0 AndAlso Shows(form, "p" & way & node).Text = Format(errors * 100 / data, "0.00"), "node " & node & " p" & way & " is e" & way & " in % of d" & way)
                Next
                Check(Shows(form, "d" & node).BackColor = Color.Green AndAlso Shows(form, "p" & node).BackColor = Color.Green, "node " & node & "'s titles are green")
            Next
            Check(form.d15.BackColor = Color.Red AndAlso form.e15.BackColor = Color.Red AndAlso form.p15.BackColor = Color.Red, "node 15's titles are red")
        End Using
    End Sub
End Module
