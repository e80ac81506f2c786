''' <summary>
''' The closing test runs this in a process of its own, because End stops the whole process: it
''' shows the named form and closes it, and returns 3 only when End did not stop the program first.
''' </summary>
Module ClosingProgram
    Function Main(ByVal args() As String) As Integer
        Dim form = DefaultForm(GetType(IntroForm).Assembly.GetType("DetectingCommandKeysInVB." & args(0)))
        form.Show()
        form.Close()
        Return 3
    End Function
End Module
