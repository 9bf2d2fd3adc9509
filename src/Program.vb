Module Program
    ''' <summary>
    ''' Runs the form named by the first argument (Form4, Form6, varvtalsutvaxling or Form13), Form4 when none is given.
    ''' </summary>
    Sub Main(ByVal args() As String)
        Application.Run(StartForm(args))
    End Sub

    Function StartForm(ByVal args() As String) As Form
        Dim name As String = "Form4"
        If args.Length > 0 Then name = args(0)
        Return CType(Activator.CreateInstance(Type.GetType("mopedProgram." & name, True)), Form)
    End Function
End Module
