''' <summary>
''' The start: the first argument names the screen's class (FactoryPrepare, FactoryMake, Signal,
''' Statistics); with none, FactoryPrepare opens.
''' </summary>
Public Module Start
    <STAThread()> _
    Sub Main(ByVal args() As String)
        Application.Run(Screen(If(args.Length > 0, args(0), "FactoryPrepare")))
    End Sub

    Public Function Screen(ByVal name As String) As Form
        Return Activator.CreateInstance(Type.GetType("TUtilCyrelin58Mesh." & name))
    End Function
End Module
