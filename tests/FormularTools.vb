''' <summary>For the tests of the forms that a command opens through Formular, and of sent commands.</summary>
Module FormularTools
    ''' <summary>Runs Formular(name) as the command does and returns the form it showed.</summary>
    Function FormularShown(Of T As Form)(name As String) As T
        Formular(name)
        Return System.Windows.Forms.Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>What the action wrote on the command line (the stand-in echoes sent commands there).</summary>
    Function CommandEcho(action As Action) As String
        Dim saved = Console.Out, echo As New IO.StringWriter
        Console.SetOut(echo)
        Try
            action()
        Finally
            Console.SetOut(saved)
        End Try
        Return echo.ToString()
    End Function

    ''' <summary>The next pick on the command line selects these objects.</summary>
    Sub Pick(ParamArray picked As AcadEntity())
        Console.SetIn(New IO.StringReader(String.Join(" ", picked.Select(Function(e) e.Handle)) & vbLf))
    End Sub
End Module
