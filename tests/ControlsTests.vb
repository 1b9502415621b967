''' <summary>
''' Checks the screens' per-unit controls, the gauge's drawing and RadioInfo's running figures; each
''' check throws on failure, so Harness counts the method as failed. Screens are made through
''' Start.Screen and shown, as the program makes them.
''' </summary>
Public Module ControlsTests
    ''' <summary>Each screen, made as Sub Main makes it, shows all its per-unit controls.</summary>
    Public Sub EachScreenShowsItsRowsOfUnits()
        ' Each entry is screen:families:first:count, so the Statistics entry asks for d11 to d30,
        ' dr11 to dr30 and so on.
        For Each screen In {"FactoryPrepare:Cable,Setup,ip,Enabled,Fwr1,Fwr2,RCable,RSetup,Rip,REnabled:1:16", "FactoryMake:Cable,ip,Enabled,Fwr1,Fwr2,RCable,Rip,REnabled,RSetup:1:16", "FactoryMake:Cfg,RCfg:11:16",
                               "Signal:L,Gauge,Val,Min,Avg,Max,Peers,Near,qual,rate,noise,sig:11:20", "Statistics:d,dr,dt,e,er,et,p,pr,pt:11:20"}
            Dim parts() As String = screen.Split(":"c)
            Using form As Form = Start.Screen(parts(0))
                ' Showing is needed for any control to report Visible; on Statistics it also runs
                ' the Load handler that names the cells.
                form.Show()
                For Each family In parts(1).Split(","c)
                    For n = CInt(parts(2)) To CInt(parts(2)) + CInt(parts(3)) - 1
                        Dim found() As Control = form.Controls.Find(family & n, True)
                        Check(found.Length = 1 AndAlso found(0).Visible AndAlso found(0).Width > 0, parts(0) & " shows " & family & n)
                    Next
                Next
            End Using
        Next
    End Sub

    ''' <summary>The gauge's bar is red in the lowest quarter, yellow in the second, green above, and empty over Value.</summary>
    Public Sub GaugeBarColourInEachZone()
        Dim gauge As New VLinearGaugeGGYR With {.Size = New Size(20, 100), .Value = 80}
        Using picture As New Bitmap(20, 100)
            gauge.DrawToBitmap(picture, New Rectangle(0, 0, 20, 100))
            ' Value 80 of 0 to 100 puts the bar top at 0.8 of 100 px: red fills y 75-100, yellow
            ' 50-75, green 20-50, so y 10 is above the bar and must be none of the three.
            For Each zone In {New With {.y = 90, .colour = Color.Red}, New With {.y = 65, .colour = Color.Yellow}, New With {.y = 40, .colour = Color.Lime}, New With {.y = 10, .colour = Color.Empty}}
                Dim pixel As Color = picture.GetPixel(10, zone.y)
                Check(pixel.ToArgb() = zone.colour.ToArgb() OrElse zone.colour.IsEmpty AndAlso {Color.Red, Color.Yellow, Color.Lime}.All(Function(c) c.ToArgb() <> pixel.ToArgb()), "gauge at height " & zone.y & " is " & pixel.ToString())
            Next
        End Using
    End Sub

    Public Sub RadioInfoKeepsMinAvgMax()
        Dim radio As New RadioInfo()
        For Each value In {30, 12, 41, 20}
            radio.Add(value)
        Next
        ' The sum 103 over 4 readings is 25.75, which Avg rounds to 26.
        Check(radio.Min = 12 AndAlso radio.Max = 41 AndAlso radio.Avg = 26, "Min 12, Avg 26, Max 41: " & radio.Min & " " & radio.Avg & " " & radio.Max)
    End Sub
End Module
