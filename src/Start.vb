''' <summary>
''' The start: the first argument names the screen's class (FactoryPrepare, FactoryMake, Signal,
''' Statistics); with none, FactoryPrepare opens. The program ends once no screen is open: a screen
''' closed inside a walk's Application.DoEvents loses its quit message there under Mono.
''' </summary>
Public Module Start
    <STAThread()> _
    Sub Main(ByVal args() As String)
        Screen(If(args.Length > 0, args(0), "FactoryPrepare")).Show()
        AddHandler Application.Idle, Sub() If Application.OpenForms.Count = 0 Then Application.ExitThread()
        Application.Run()
    End Sub

    Public Function Screen(ByVal name As String) As Form
        Return Activator.CreateInstance(Type.GetType("TUtilCyrelin58Mesh." & name))
    End Function
End Module
