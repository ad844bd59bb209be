Imports Autodesk.AutoCAD.Runtime

Public Class ZZ_DXF_FilterTests
    ''' <summary>Runs a command as AutoCAD does and returns what it printed.</summary>
    Private Shared Function Run(command As String) As String
        Return CommandEcho(Sub() CommandTable.Run(command))
    End Function

    <Fact>
    Sub Textsch_writes_the_vertices_of_the_one_picked_polyline()
        ' Koordinaten.txt is read under Settings.Komponente, so the test points that at a folder
        ' of its own.
        Settings.Komponente = NewFolder()
        Dim acad = NewDrawing()
        Dim outline = acad.ModelSpace.AddLightWeightPolyline(New Double() {0, 0, 12.5, 0, 12.5, 3, 0, 3})
        Dim other = acad.ModelSpace.AddLightWeightPolyline(New Double() {1, 1, 2, 2})
        ' There are two input lines: for the first Textsch run the user picks one polyline by
        ' handle, and for the second run the user picks two objects.
        Console.SetIn(New IO.StringReader(outline.Handle & vbLf & outline.Handle & " " & other.Handle & vbLf))

        Run("Textsch")
        ' Each vertex is written as X / Y with three decimals, in the polyline's order, so 12.5
        ' becomes "12.500".
        Assert.Equal({"0.000 / 0.000", "12.500 / 0.000", "12.500 / 3.000", "0.000 / 3.000"},
                     IO.File.ReadAllLines(Settings.Komponente & "Koordinaten.txt"))
        ' Two objects picked: the code wants exactly one, so the file stays empty.
        Run("Textsch")
        Assert.Empty(IO.File.ReadAllLines(Settings.Komponente & "Koordinaten.txt"))
    End Sub

    <Fact>
    Sub Dxffilter_counts_only_the_picked_lightweight_polylines()
        Settings.Komponente = NewFolder()
        Dim acad = NewDrawing()
        Dim first = acad.ModelSpace.AddLightWeightPolyline(New Double() {0, 0, 10, 0})
        Dim second = acad.ModelSpace.AddLightWeightPolyline(New Double() {0, 5, 10, 5})
        Dim circle = acad.ModelSpace.AddCircle(New Double() {0, 0, 0}, 3)
        ' The first run picks both polylines and a circle, and the empty second line makes the
        ' second run pick nothing.
        Console.SetIn(New IO.StringReader(String.Join(" ", first.Handle, circle.Handle, second.Handle) & vbLf & vbLf))
        ' The file is filled beforehand so the test can show that dxffilter leaves it untouched.
        IO.File.WriteAllLines(Settings.Komponente & "Koordinaten.txt", {"0.000 / 0.000"})

        ' The circle is not counted, leaving 2.
        Assert.Contains("Es wurde(n) 2 Objekte ausgewählt.", Run("dxffilter"))
        Assert.Contains("Es wurden 0 Objekte ausgewählt.", Run("dxffilter"))
        ' What Textsch wrote stays.
        Assert.Equal({"0.000 / 0.000"}, IO.File.ReadAllLines(Settings.Komponente & "Koordinaten.txt"))
    End Sub
End Class
