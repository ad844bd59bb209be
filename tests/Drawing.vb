Imports Autodesk.AutoCAD.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' For the tests: a new empty drawing in the AutoCAD stand-in with the answers its command line
''' will read, and the entities that the dialogs drew.
''' </summary>
Module Drawing
    Function NewDrawing(ParamArray answers As String()) As AcadDocument
        Dim doc As New Document
        Core.Application.DocumentManager.MdiActiveDocument = doc
        Console.SetIn(New IO.StringReader(String.Join(vbLf, answers) & vbLf))
        Return doc.GetAcadDocument()
    End Function

    Function Drawn(Of T As AcadEntity)(layer As String) As List(Of T)
        Dim acad As AcadDocument = Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        Return acad.ModelSpace.OfType(Of T)().Where(Function(e) e.Layer = layer).ToList()
    End Function

    ''' <summary>The distinct values, rounded to 6 places, in order.</summary>
    Function Spots(values As IEnumerable(Of Double)) As Double()
        Return values.Select(Function(v) Math.Round(v, 6)).Distinct().OrderBy(Function(v) v).ToArray()
    End Function
End Module
